' Layout of NetProfitAnalysisFrm, written in Visual Basic from the designer code of the C# copy (NetProfitAnalysisFrm.Layout.Designer.cs).
Partial Class NetProfitAnalysisFrm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetProfitAnalysisFrm))
        Dim dataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.NetProTot = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Exptotalgr = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.EmployeeTotal = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.ExpTotal = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.IncomeTotal = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.SalesRtnPro = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TotalProfit = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ServiceTotal = New System.Windows.Forms.Button()
        Me.POStotal = New System.Windows.Forms.Button()
        Me.CashmemoTotal = New System.Windows.Forms.Button()
        Me.Salestotal = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TransactionsTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTaxTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.LedgerMainTBLDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerMainTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransactionsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.TransactionsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TransactionsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BranchCmb = New System.Windows.Forms.ComboBox()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerMainTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerMainTBLTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.ViewReport = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.HedderLabel = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FillByDateRangeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.MDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.MDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.MDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByDateRangeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByDateRangeToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.LedDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LedDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByDateRangeToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.profitpnl = New System.Windows.Forms.Panel()
        Me.rtnpnl = New System.Windows.Forms.Panel()
        Me.incomepnl = New System.Windows.Forms.Panel()
        Me.exppnl = New System.Windows.Forms.Panel()
        Me.netprofitpnl = New System.Windows.Forms.Panel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TransactionsTBLBindingNavigator.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.FillByDateRangeToolStrip.SuspendLayout()
        Me.FillByDateRangeToolStrip1.SuspendLayout()
        Me.profitpnl.SuspendLayout()
        Me.rtnpnl.SuspendLayout()
        Me.incomepnl.SuspendLayout()
        Me.exppnl.SuspendLayout()
        Me.netprofitpnl.SuspendLayout()
        Me.SuspendLayout()
        '
        ' DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(86, 447)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(173, 20)
        Me.DateTimePicker1.TabIndex = 313
        '
        ' DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(86, 470)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(173, 20)
        Me.DateTimePicker2.TabIndex = 314
        '
        ' TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(274, 23)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(979, 548)
        Me.TabControl1.TabIndex = 318
        '
        ' TabPage1
        '
        Me.TabPage1.Controls.Add(Me.netprofitpnl)
        Me.TabPage1.Controls.Add(Me.exppnl)
        Me.TabPage1.Controls.Add(Me.incomepnl)
        Me.TabPage1.Controls.Add(Me.rtnpnl)
        Me.TabPage1.Controls.Add(Me.profitpnl)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(971, 519)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        ' PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(280, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(685, 462)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 399
        Me.PictureBox1.TabStop = False
        '
        ' NetProTot
        '
        Me.NetProTot.BackColor = System.Drawing.Color.Teal
        Me.NetProTot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NetProTot.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NetProTot.FlatAppearance.BorderSize = 0
        Me.NetProTot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.NetProTot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.NetProTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NetProTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetProTot.ForeColor = System.Drawing.Color.White
        Me.NetProTot.Location = New System.Drawing.Point(108, 34)
        Me.NetProTot.Name = "NetProTot"
        Me.NetProTot.Size = New System.Drawing.Size(142, 20)
        Me.NetProTot.TabIndex = 354
        Me.NetProTot.Text = "0"
        Me.NetProTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NetProTot.UseVisualStyleBackColor = False
        '
        ' Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Teal
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(8, 34)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(100, 20)
        Me.Button27.TabIndex = 353
        Me.Button27.Text = "Net Profit"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        ' Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(8, 3)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(242, 31)
        Me.Button28.TabIndex = 352
        Me.Button28.Text = "Net Profit"
        Me.Button28.UseVisualStyleBackColor = False
        '
        ' Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Teal
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(215, 76)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(34, 20)
        Me.Button22.TabIndex = 351
        Me.Button22.Text = ">>"
        Me.Button22.UseVisualStyleBackColor = False
        '
        ' Exptotalgr
        '
        Me.Exptotalgr.BackColor = System.Drawing.Color.Teal
        Me.Exptotalgr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Exptotalgr.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Exptotalgr.FlatAppearance.BorderSize = 0
        Me.Exptotalgr.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Exptotalgr.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Exptotalgr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Exptotalgr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exptotalgr.ForeColor = System.Drawing.Color.White
        Me.Exptotalgr.Location = New System.Drawing.Point(107, 76)
        Me.Exptotalgr.Name = "Exptotalgr"
        Me.Exptotalgr.Size = New System.Drawing.Size(108, 20)
        Me.Exptotalgr.TabIndex = 350
        Me.Exptotalgr.Text = "0"
        Me.Exptotalgr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Exptotalgr.UseVisualStyleBackColor = False
        '
        ' Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Teal
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(7, 76)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(100, 20)
        Me.Button25.TabIndex = 349
        Me.Button25.Text = "Total"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        ' Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(215, 56)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(34, 20)
        Me.Button19.TabIndex = 348
        Me.Button19.Text = ">>"
        Me.Button19.UseVisualStyleBackColor = False
        '
        ' EmployeeTotal
        '
        Me.EmployeeTotal.BackColor = System.Drawing.Color.Teal
        Me.EmployeeTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EmployeeTotal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EmployeeTotal.FlatAppearance.BorderSize = 0
        Me.EmployeeTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.EmployeeTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.EmployeeTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EmployeeTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EmployeeTotal.ForeColor = System.Drawing.Color.White
        Me.EmployeeTotal.Location = New System.Drawing.Point(107, 56)
        Me.EmployeeTotal.Name = "EmployeeTotal"
        Me.EmployeeTotal.Size = New System.Drawing.Size(108, 20)
        Me.EmployeeTotal.TabIndex = 347
        Me.EmployeeTotal.Text = "0"
        Me.EmployeeTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmployeeTotal.UseVisualStyleBackColor = False
        '
        ' Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Teal
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(7, 56)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(100, 20)
        Me.Button23.TabIndex = 346
        Me.Button23.Text = "Employee"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        ' Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(215, 36)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(34, 20)
        Me.Button16.TabIndex = 345
        Me.Button16.Text = ">>"
        Me.Button16.UseVisualStyleBackColor = False
        '
        ' ExpTotal
        '
        Me.ExpTotal.BackColor = System.Drawing.Color.Teal
        Me.ExpTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ExpTotal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ExpTotal.FlatAppearance.BorderSize = 0
        Me.ExpTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.ExpTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.ExpTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ExpTotal.ForeColor = System.Drawing.Color.White
        Me.ExpTotal.Location = New System.Drawing.Point(107, 36)
        Me.ExpTotal.Name = "ExpTotal"
        Me.ExpTotal.Size = New System.Drawing.Size(108, 20)
        Me.ExpTotal.TabIndex = 344
        Me.ExpTotal.Text = "0"
        Me.ExpTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExpTotal.UseVisualStyleBackColor = False
        '
        ' Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Teal
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(7, 36)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(100, 20)
        Me.Button20.TabIndex = 343
        Me.Button20.Text = "Expenses"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        ' Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(7, 5)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(242, 31)
        Me.Button21.TabIndex = 342
        Me.Button21.Text = "Expenses"
        Me.Button21.UseVisualStyleBackColor = False
        '
        ' Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Teal
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(216, 37)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(34, 20)
        Me.Button15.TabIndex = 341
        Me.Button15.Text = ">>"
        Me.Button15.UseVisualStyleBackColor = False
        '
        ' IncomeTotal
        '
        Me.IncomeTotal.BackColor = System.Drawing.Color.Teal
        Me.IncomeTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.IncomeTotal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.IncomeTotal.FlatAppearance.BorderSize = 0
        Me.IncomeTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.IncomeTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.IncomeTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IncomeTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncomeTotal.ForeColor = System.Drawing.Color.White
        Me.IncomeTotal.Location = New System.Drawing.Point(108, 37)
        Me.IncomeTotal.Name = "IncomeTotal"
        Me.IncomeTotal.Size = New System.Drawing.Size(108, 20)
        Me.IncomeTotal.TabIndex = 340
        Me.IncomeTotal.Text = "0"
        Me.IncomeTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IncomeTotal.UseVisualStyleBackColor = False
        '
        ' Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Teal
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(8, 37)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(100, 20)
        Me.Button17.TabIndex = 339
        Me.Button17.Text = "Total"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        ' Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(8, 6)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(242, 31)
        Me.Button18.TabIndex = 338
        Me.Button18.Text = "Incomes"
        Me.Button18.UseVisualStyleBackColor = False
        '
        ' Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Teal
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(218, 35)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(34, 20)
        Me.Button14.TabIndex = 337
        Me.Button14.Text = ">>"
        Me.Button14.UseVisualStyleBackColor = False
        '
        ' Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(217, 120)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(34, 20)
        Me.Button13.TabIndex = 336
        Me.Button13.Text = ">>"
        Me.Button13.UseVisualStyleBackColor = False
        '
        ' Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(217, 100)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(34, 20)
        Me.Button12.TabIndex = 335
        Me.Button12.Text = ">>"
        Me.Button12.UseVisualStyleBackColor = False
        '
        ' Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(217, 80)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(34, 20)
        Me.Button10.TabIndex = 334
        Me.Button10.Text = ">>"
        Me.Button10.UseVisualStyleBackColor = False
        '
        ' Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(217, 60)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(34, 20)
        Me.Button9.TabIndex = 333
        Me.Button9.Text = ">>"
        Me.Button9.UseVisualStyleBackColor = False
        '
        ' Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(217, 40)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(34, 20)
        Me.Button7.TabIndex = 332
        Me.Button7.Text = ">>"
        Me.Button7.UseVisualStyleBackColor = False
        '
        ' SalesRtnPro
        '
        Me.SalesRtnPro.BackColor = System.Drawing.Color.Teal
        Me.SalesRtnPro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SalesRtnPro.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SalesRtnPro.FlatAppearance.BorderSize = 0
        Me.SalesRtnPro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.SalesRtnPro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.SalesRtnPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SalesRtnPro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesRtnPro.ForeColor = System.Drawing.Color.White
        Me.SalesRtnPro.Location = New System.Drawing.Point(110, 35)
        Me.SalesRtnPro.Name = "SalesRtnPro"
        Me.SalesRtnPro.Size = New System.Drawing.Size(108, 20)
        Me.SalesRtnPro.TabIndex = 331
        Me.SalesRtnPro.Text = "0"
        Me.SalesRtnPro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SalesRtnPro.UseVisualStyleBackColor = False
        '
        ' Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(10, 35)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 20)
        Me.Button8.TabIndex = 330
        Me.Button8.Text = "Total"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        ' Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(10, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(242, 31)
        Me.Button6.TabIndex = 329
        Me.Button6.Text = "Sales Return Profit Def"
        Me.Button6.UseVisualStyleBackColor = False
        '
        ' TotalProfit
        '
        Me.TotalProfit.BackColor = System.Drawing.Color.Teal
        Me.TotalProfit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TotalProfit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TotalProfit.FlatAppearance.BorderSize = 0
        Me.TotalProfit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.TotalProfit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.TotalProfit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalProfit.ForeColor = System.Drawing.Color.White
        Me.TotalProfit.Location = New System.Drawing.Point(109, 120)
        Me.TotalProfit.Name = "TotalProfit"
        Me.TotalProfit.Size = New System.Drawing.Size(108, 20)
        Me.TotalProfit.TabIndex = 328
        Me.TotalProfit.Text = "0"
        Me.TotalProfit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalProfit.UseVisualStyleBackColor = False
        '
        ' Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(9, 120)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(100, 20)
        Me.Button11.TabIndex = 327
        Me.Button11.Text = "Total"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        ' ServiceTotal
        '
        Me.ServiceTotal.BackColor = System.Drawing.Color.Teal
        Me.ServiceTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ServiceTotal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ServiceTotal.FlatAppearance.BorderSize = 0
        Me.ServiceTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.ServiceTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.ServiceTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ServiceTotal.ForeColor = System.Drawing.Color.White
        Me.ServiceTotal.Location = New System.Drawing.Point(109, 100)
        Me.ServiceTotal.Name = "ServiceTotal"
        Me.ServiceTotal.Size = New System.Drawing.Size(108, 20)
        Me.ServiceTotal.TabIndex = 326
        Me.ServiceTotal.Text = "0"
        Me.ServiceTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ServiceTotal.UseVisualStyleBackColor = False
        '
        ' POStotal
        '
        Me.POStotal.BackColor = System.Drawing.Color.Teal
        Me.POStotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.POStotal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.POStotal.FlatAppearance.BorderSize = 0
        Me.POStotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.POStotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.POStotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.POStotal.ForeColor = System.Drawing.Color.White
        Me.POStotal.Location = New System.Drawing.Point(109, 80)
        Me.POStotal.Name = "POStotal"
        Me.POStotal.Size = New System.Drawing.Size(108, 20)
        Me.POStotal.TabIndex = 325
        Me.POStotal.Text = "0"
        Me.POStotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.POStotal.UseVisualStyleBackColor = False
        '
        ' CashmemoTotal
        '
        Me.CashmemoTotal.BackColor = System.Drawing.Color.Teal
        Me.CashmemoTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CashmemoTotal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CashmemoTotal.FlatAppearance.BorderSize = 0
        Me.CashmemoTotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.CashmemoTotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.CashmemoTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CashmemoTotal.ForeColor = System.Drawing.Color.White
        Me.CashmemoTotal.Location = New System.Drawing.Point(109, 60)
        Me.CashmemoTotal.Name = "CashmemoTotal"
        Me.CashmemoTotal.Size = New System.Drawing.Size(108, 20)
        Me.CashmemoTotal.TabIndex = 324
        Me.CashmemoTotal.Text = "0"
        Me.CashmemoTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CashmemoTotal.UseVisualStyleBackColor = False
        '
        ' Salestotal
        '
        Me.Salestotal.BackColor = System.Drawing.Color.Teal
        Me.Salestotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Salestotal.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Salestotal.FlatAppearance.BorderSize = 0
        Me.Salestotal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Salestotal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Salestotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Salestotal.ForeColor = System.Drawing.Color.White
        Me.Salestotal.Location = New System.Drawing.Point(109, 40)
        Me.Salestotal.Name = "Salestotal"
        Me.Salestotal.Size = New System.Drawing.Size(108, 20)
        Me.Salestotal.TabIndex = 323
        Me.Salestotal.Text = "0"
        Me.Salestotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Salestotal.UseVisualStyleBackColor = False
        '
        ' Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(9, 100)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 20)
        Me.Button4.TabIndex = 322
        Me.Button4.Text = "Service"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        ' Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(9, 80)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 20)
        Me.Button5.TabIndex = 321
        Me.Button5.Text = "POS"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        ' Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(9, 60)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 20)
        Me.Button3.TabIndex = 320
        Me.Button3.Text = "Cash Memo"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        ' Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(9, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 20)
        Me.Button2.TabIndex = 319
        Me.Button2.Text = "Sales"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        ' Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(9, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(242, 31)
        Me.Button1.TabIndex = 318
        Me.Button1.Text = "Sales Profit"
        Me.Button1.UseVisualStyleBackColor = False
        '
        ' TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TransactionsTBLDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(971, 519)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Sales"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        ' TransactionsTBLDataGridView
        '
        Me.TransactionsTBLDataGridView.AllowUserToAddRows = False
        Me.TransactionsTBLDataGridView.AllowUserToDeleteRows = False
        Me.TransactionsTBLDataGridView.AutoGenerateColumns = False
        Me.TransactionsTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TransactionsTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransactionsTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TransactionsTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.TransactionsTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TransactionsTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.MTaxTotal, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn56})
        Me.TransactionsTBLDataGridView.DataSource = Me.TransactionsTBLBindingSource
        dataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        dataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        dataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        dataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TransactionsTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle1
        Me.TransactionsTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransactionsTBLDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.TransactionsTBLDataGridView.Name = "TransactionsTBLDataGridView"
        Me.TransactionsTBLDataGridView.[ReadOnly] = True
        Me.TransactionsTBLDataGridView.RowHeadersVisible = False
        Me.TransactionsTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TransactionsTBLDataGridView.Size = New System.Drawing.Size(965, 513)
        Me.TransactionsTBLDataGridView.TabIndex = 1
        '
        ' DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MDate"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        ' DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "MBranch"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn14.Width = 80
        '
        ' DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MVoucherName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        ' DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MInvNo"
        dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = dataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Inv No"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        ' DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MParty"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Party"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MItemName"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "MItemCode"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Item Code"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MQty"
        dataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = dataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn29.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn29.Width = 70
        '
        ' DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MUnit"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        ' DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "MCostRate"
        dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle4.Format = "N2"
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle = dataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn51.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn51.Width = 80
        '
        ' DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "MRate"
        dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = dataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn32.HeaderText = "S Rate"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn32.Width = 80
        '
        ' DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "MDiscAmtPerItem"
        dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle6.Format = "N2"
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = dataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn34.HeaderText = "Disc Amt"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn34.Width = 80
        '
        ' DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "MGrandTotal"
        dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = dataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn46.HeaderText = "Grand Total"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn46.Width = 80
        '
        ' DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "MDiscountTotal"
        dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle8.Format = "N2"
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = dataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn47.HeaderText = "Disc Total"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn47.Width = 80
        '
        ' MTaxTotal
        '
        Me.MTaxTotal.DataPropertyName = "MTaxTotal"
        dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle9.Format = "N2"
        Me.MTaxTotal.DefaultCellStyle = dataGridViewCellStyle9
        Me.MTaxTotal.HeaderText = "Tax"
        Me.MTaxTotal.Name = "MTaxTotal"
        Me.MTaxTotal.[ReadOnly] = True
        Me.MTaxTotal.Width = 80
        '
        ' DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "MNetTotal"
        dataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle10.Format = "N2"
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = dataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn50.HeaderText = "Net Total"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn50.Width = 80
        '
        ' DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "MProfitTotal"
        dataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle = dataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn56.HeaderText = "Profit"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn56.Width = 80
        '
        ' TransactionsTBLBindingSource
        '
        Me.TransactionsTBLBindingSource.DataMember = "TransactionsTBL"
        Me.TransactionsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        ' TabPage7
        '
        Me.TabPage7.Controls.Add(Me.LedgerMainTBLDataGridView)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(971, 519)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "income"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        ' LedgerMainTBLDataGridView
        '
        Me.LedgerMainTBLDataGridView.AllowUserToAddRows = False
        Me.LedgerMainTBLDataGridView.AllowUserToDeleteRows = False
        Me.LedgerMainTBLDataGridView.AutoGenerateColumns = False
        Me.LedgerMainTBLDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.LedgerMainTBLDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerMainTBLDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerMainTBLDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.LedgerMainTBLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerMainTBLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93})
        Me.LedgerMainTBLDataGridView.DataSource = Me.LedgerMainTBLBindingSource
        dataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        dataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Turquoise
        dataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        dataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerMainTBLDataGridView.DefaultCellStyle = dataGridViewCellStyle12
        Me.LedgerMainTBLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LedgerMainTBLDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.LedgerMainTBLDataGridView.Name = "LedgerMainTBLDataGridView"
        Me.LedgerMainTBLDataGridView.[ReadOnly] = True
        Me.LedgerMainTBLDataGridView.RowHeadersVisible = False
        Me.LedgerMainTBLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LedgerMainTBLDataGridView.Size = New System.Drawing.Size(965, 513)
        Me.LedgerMainTBLDataGridView.TabIndex = 0
        '
        ' DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "LedDate"
        Me.DataGridViewTextBoxColumn89.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn89.Width = 80
        '
        ' DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "LedBranch"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Branch"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn88.Width = 80
        '
        ' DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "LedVoucherName"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Voucher"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.[ReadOnly] = True
        '
        ' DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "LedVoucherNumber"
        dataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn90.DefaultCellStyle = dataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn90.HeaderText = "VCNo."
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn90.Width = 70
        '
        ' DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "LedGroup"
        Me.DataGridViewTextBoxColumn97.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn97.Width = 80
        '
        ' DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "LedLedgerName"
        Me.DataGridViewTextBoxColumn91.HeaderText = "Ledger"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn91.Width = 150
        '
        ' DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "LedNarration"
        Me.DataGridViewTextBoxColumn95.HeaderText = "Narration"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn95.Width = 180
        '
        ' DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "LedDr"
        dataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle14.Format = "N2"
        Me.DataGridViewTextBoxColumn92.DefaultCellStyle = dataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn92.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn92.Width = 80
        '
        ' DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "LedCr"
        dataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle15.Format = "N2"
        Me.DataGridViewTextBoxColumn93.DefaultCellStyle = dataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn93.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.[ReadOnly] = True
        Me.DataGridViewTextBoxColumn93.Width = 80
        '
        ' LedgerMainTBLBindingSource
        '
        Me.LedgerMainTBLBindingSource.DataMember = "LedgerMainTBL"
        Me.LedgerMainTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' TransactionsTBLTableAdapter
        '
        Me.TransactionsTBLTableAdapter.ClearBeforeFill = True
        '
        ' TableAdapterManager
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
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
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
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Me.TransactionsTBLTableAdapter
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VCRefHeadTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        ' BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        ' TransactionsTBLBindingNavigator
        '
        Me.TransactionsTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TransactionsTBLBindingNavigator.BindingSource = Me.TransactionsTBLBindingSource
        Me.TransactionsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TransactionsTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TransactionsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TransactionsTBLBindingNavigatorSaveItem})
        Me.TransactionsTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TransactionsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TransactionsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TransactionsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TransactionsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TransactionsTBLBindingNavigator.Name = "TransactionsTBLBindingNavigator"
        Me.TransactionsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TransactionsTBLBindingNavigator.Size = New System.Drawing.Size(1287, 25)
        Me.TransactionsTBLBindingNavigator.TabIndex = 319
        Me.TransactionsTBLBindingNavigator.Text = "BindingNavigator1"
        Me.TransactionsTBLBindingNavigator.Visible = False
        '
        ' BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        ' BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        ' BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        ' BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        ' BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        ' BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        ' BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        ' BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        ' BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        ' BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        ' BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        ' TransactionsTBLBindingNavigatorSaveItem
        '
        Me.TransactionsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TransactionsTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("TransactionsTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TransactionsTBLBindingNavigatorSaveItem.Name = "TransactionsTBLBindingNavigatorSaveItem"
        Me.TransactionsTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TransactionsTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        ' BranchCmb
        '
        Me.BranchCmb.DataSource = Me.BranchHeadTblBindingSource
        Me.BranchCmb.DisplayMember = "BranchName"
        Me.BranchCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BranchCmb.FormattingEnabled = True
        Me.BranchCmb.Location = New System.Drawing.Point(86, 421)
        Me.BranchCmb.Name = "BranchCmb"
        Me.BranchCmb.Size = New System.Drawing.Size(173, 21)
        Me.BranchCmb.TabIndex = 320
        '
        ' BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        ' LedgerMainTBLTableAdapter
        '
        Me.LedgerMainTBLTableAdapter.ClearBeforeFill = True
        '
        ' Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.BranchCmb)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.ViewReport)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Location = New System.Drawing.Point(-1, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(271, 549)
        Me.Panel1.TabIndex = 320
        '
        ' Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(191, 495)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(65, 35)
        Me.Button29.TabIndex = 381
        Me.Button29.Text = "Home"
        Me.Button29.UseVisualStyleBackColor = False
        '
        ' Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(11, 471)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(75, 19)
        Me.Button24.TabIndex = 380
        Me.Button24.Text = "To Date"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        ' Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(11, 447)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 19)
        Me.Button26.TabIndex = 223
        Me.Button26.Text = "From Date"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        ' Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(11, 421)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 21)
        Me.Button30.TabIndex = 211
        Me.Button30.Text = "Branch"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        ' ViewReport
        '
        Me.ViewReport.BackColor = System.Drawing.Color.FromArgb(0, 64, 64)
        Me.ViewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ViewReport.FlatAppearance.BorderSize = 0
        Me.ViewReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ViewReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewReport.ForeColor = System.Drawing.Color.White
        Me.ViewReport.Location = New System.Drawing.Point(11, 495)
        Me.ViewReport.Name = "ViewReport"
        Me.ViewReport.Size = New System.Drawing.Size(178, 35)
        Me.ViewReport.TabIndex = 208
        Me.ViewReport.Text = "Load Report"
        Me.ViewReport.UseVisualStyleBackColor = False
        '
        ' Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Teal
        Me.Panel3.Controls.Add(Me.Button31)
        Me.Panel3.Controls.Add(Me.Button32)
        Me.Panel3.Controls.Add(Me.HedderLabel)
        Me.Panel3.Location = New System.Drawing.Point(-1, -5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1268, 50)
        Me.Panel3.TabIndex = 378
        '
        ' Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Teal
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(1170, 0)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(98, 50)
        Me.Button31.TabIndex = 375
        Me.Button31.Text = "X"
        Me.Button31.UseVisualStyleBackColor = False
        '
        ' Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Teal
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Image = CType(resources.GetObject("Button32.Image"), System.Drawing.Image)
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.Location = New System.Drawing.Point(11, 7)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(42, 36)
        Me.Button32.TabIndex = 192
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        '
        ' HedderLabel
        '
        Me.HedderLabel.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.HedderLabel.ForeColor = System.Drawing.Color.White
        Me.HedderLabel.Location = New System.Drawing.Point(59, 15)
        Me.HedderLabel.Name = "HedderLabel"
        Me.HedderLabel.Size = New System.Drawing.Size(243, 25)
        Me.HedderLabel.TabIndex = 44
        Me.HedderLabel.Text = "Profit Analysis"
        Me.HedderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        ' RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(509, 578)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(247, 20)
        '
        ' ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1260, 583)
        Me.ShapeContainer1.TabIndex = 379
        Me.ShapeContainer1.TabStop = False
        '
        ' Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        ' FillByDateRangeToolStrip
        '
        Me.FillByDateRangeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MDateToolStripLabel, Me.MDateToolStripTextBox, Me.MDate2ToolStripLabel, Me.MDate2ToolStripTextBox, Me.FillByDateRangeToolStripButton})
        Me.FillByDateRangeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByDateRangeToolStrip.Name = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Size = New System.Drawing.Size(1287, 25)
        Me.FillByDateRangeToolStrip.TabIndex = 380
        Me.FillByDateRangeToolStrip.Text = "FillByDateRangeToolStrip"
        Me.FillByDateRangeToolStrip.Visible = False
        '
        ' MDateToolStripLabel
        '
        Me.MDateToolStripLabel.Name = "MDateToolStripLabel"
        Me.MDateToolStripLabel.Size = New System.Drawing.Size(45, 22)
        Me.MDateToolStripLabel.Text = "MDate:"
        '
        ' MDateToolStripTextBox
        '
        Me.MDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MDateToolStripTextBox.Name = "MDateToolStripTextBox"
        Me.MDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        ' MDate2ToolStripLabel
        '
        Me.MDate2ToolStripLabel.Name = "MDate2ToolStripLabel"
        Me.MDate2ToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.MDate2ToolStripLabel.Text = "MDate2:"
        '
        ' MDate2ToolStripTextBox
        '
        Me.MDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MDate2ToolStripTextBox.Name = "MDate2ToolStripTextBox"
        Me.MDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        ' FillByDateRangeToolStripButton
        '
        Me.FillByDateRangeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByDateRangeToolStripButton.Name = "FillByDateRangeToolStripButton"
        Me.FillByDateRangeToolStripButton.Size = New System.Drawing.Size(96, 22)
        Me.FillByDateRangeToolStripButton.Text = "FillByDateRange"
        '
        ' FillByDateRangeToolStrip1
        '
        Me.FillByDateRangeToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedDateToolStripLabel, Me.LedDateToolStripTextBox, Me.LedDate2ToolStripLabel, Me.LedDate2ToolStripTextBox, Me.FillByDateRangeToolStripButton1})
        Me.FillByDateRangeToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.FillByDateRangeToolStrip1.Name = "FillByDateRangeToolStrip1"
        Me.FillByDateRangeToolStrip1.Size = New System.Drawing.Size(1287, 25)
        Me.FillByDateRangeToolStrip1.TabIndex = 381
        Me.FillByDateRangeToolStrip1.Text = "FillByDateRangeToolStrip1"
        Me.FillByDateRangeToolStrip1.Visible = False
        '
        ' LedDateToolStripLabel
        '
        Me.LedDateToolStripLabel.Name = "LedDateToolStripLabel"
        Me.LedDateToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.LedDateToolStripLabel.Text = "LedDate:"
        '
        ' LedDateToolStripTextBox
        '
        Me.LedDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDateToolStripTextBox.Name = "LedDateToolStripTextBox"
        Me.LedDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        ' LedDate2ToolStripLabel
        '
        Me.LedDate2ToolStripLabel.Name = "LedDate2ToolStripLabel"
        Me.LedDate2ToolStripLabel.Size = New System.Drawing.Size(59, 22)
        Me.LedDate2ToolStripLabel.Text = "LedDate2:"
        '
        ' LedDate2ToolStripTextBox
        '
        Me.LedDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedDate2ToolStripTextBox.Name = "LedDate2ToolStripTextBox"
        Me.LedDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        ' FillByDateRangeToolStripButton1
        '
        Me.FillByDateRangeToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByDateRangeToolStripButton1.Name = "FillByDateRangeToolStripButton1"
        Me.FillByDateRangeToolStripButton1.Size = New System.Drawing.Size(96, 22)
        Me.FillByDateRangeToolStripButton1.Text = "FillByDateRange"
        '
        ' profitpnl
        '
        Me.profitpnl.Controls.Add(Me.Button13)
        Me.profitpnl.Controls.Add(Me.Button12)
        Me.profitpnl.Controls.Add(Me.Button10)
        Me.profitpnl.Controls.Add(Me.Button9)
        Me.profitpnl.Controls.Add(Me.Button7)
        Me.profitpnl.Controls.Add(Me.TotalProfit)
        Me.profitpnl.Controls.Add(Me.Button11)
        Me.profitpnl.Controls.Add(Me.ServiceTotal)
        Me.profitpnl.Controls.Add(Me.POStotal)
        Me.profitpnl.Controls.Add(Me.CashmemoTotal)
        Me.profitpnl.Controls.Add(Me.Salestotal)
        Me.profitpnl.Controls.Add(Me.Button4)
        Me.profitpnl.Controls.Add(Me.Button5)
        Me.profitpnl.Controls.Add(Me.Button3)
        Me.profitpnl.Controls.Add(Me.Button2)
        Me.profitpnl.Controls.Add(Me.Button1)
        Me.profitpnl.Location = New System.Drawing.Point(15, 15)
        Me.profitpnl.Name = "profitpnl"
        Me.profitpnl.Size = New System.Drawing.Size(259, 150)
        Me.profitpnl.TabIndex = 400
        '
        ' rtnpnl
        '
        Me.rtnpnl.Controls.Add(Me.Button14)
        Me.rtnpnl.Controls.Add(Me.SalesRtnPro)
        Me.rtnpnl.Controls.Add(Me.Button8)
        Me.rtnpnl.Controls.Add(Me.Button6)
        Me.rtnpnl.Location = New System.Drawing.Point(15, 172)
        Me.rtnpnl.Name = "rtnpnl"
        Me.rtnpnl.Size = New System.Drawing.Size(258, 63)
        Me.rtnpnl.TabIndex = 401
        '
        ' incomepnl
        '
        Me.incomepnl.Controls.Add(Me.Button15)
        Me.incomepnl.Controls.Add(Me.IncomeTotal)
        Me.incomepnl.Controls.Add(Me.Button17)
        Me.incomepnl.Controls.Add(Me.Button18)
        Me.incomepnl.Location = New System.Drawing.Point(16, 239)
        Me.incomepnl.Name = "incomepnl"
        Me.incomepnl.Size = New System.Drawing.Size(256, 68)
        Me.incomepnl.TabIndex = 402
        '
        ' exppnl
        '
        Me.exppnl.Controls.Add(Me.Button22)
        Me.exppnl.Controls.Add(Me.Exptotalgr)
        Me.exppnl.Controls.Add(Me.Button25)
        Me.exppnl.Controls.Add(Me.Button19)
        Me.exppnl.Controls.Add(Me.EmployeeTotal)
        Me.exppnl.Controls.Add(Me.Button23)
        Me.exppnl.Controls.Add(Me.Button16)
        Me.exppnl.Controls.Add(Me.ExpTotal)
        Me.exppnl.Controls.Add(Me.Button20)
        Me.exppnl.Controls.Add(Me.Button21)
        Me.exppnl.Location = New System.Drawing.Point(17, 313)
        Me.exppnl.Name = "exppnl"
        Me.exppnl.Size = New System.Drawing.Size(254, 104)
        Me.exppnl.TabIndex = 403
        '
        ' netprofitpnl
        '
        Me.netprofitpnl.Controls.Add(Me.NetProTot)
        Me.netprofitpnl.Controls.Add(Me.Button27)
        Me.netprofitpnl.Controls.Add(Me.Button28)
        Me.netprofitpnl.Location = New System.Drawing.Point(16, 428)
        Me.netprofitpnl.Name = "netprofitpnl"
        Me.netprofitpnl.Size = New System.Drawing.Size(254, 63)
        Me.netprofitpnl.TabIndex = 404
        '
        ' NetProfitAnalysisFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1260, 583)
        Me.Controls.Add(Me.FillByDateRangeToolStrip1)
        Me.Controls.Add(Me.FillByDateRangeToolStrip)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TransactionsTBLBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NetProfitAnalysisFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NetProfitAnalysisFrm"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.TransactionsTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.LedgerMainTBLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerMainTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransactionsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TransactionsTBLBindingNavigator.ResumeLayout(False)
        Me.TransactionsTBLBindingNavigator.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.FillByDateRangeToolStrip.ResumeLayout(False)
        Me.FillByDateRangeToolStrip.PerformLayout()
        Me.FillByDateRangeToolStrip1.ResumeLayout(False)
        Me.FillByDateRangeToolStrip1.PerformLayout()
        Me.profitpnl.ResumeLayout(False)
        Me.rtnpnl.ResumeLayout(False)
        Me.incomepnl.ResumeLayout(False)
        Me.exppnl.ResumeLayout(False)
        Me.netprofitpnl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
