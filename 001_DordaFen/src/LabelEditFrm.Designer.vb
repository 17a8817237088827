<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelEditFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LabelEditFrm))
        Me.Custom5LBL = New System.Windows.Forms.Button()
        Me.Custom4LBL = New System.Windows.Forms.Button()
        Me.Custom3LBL = New System.Windows.Forms.Button()
        Me.Custom2LBL = New System.Windows.Forms.Button()
        Me.Custom1LBL = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ProjectLabelsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectLabelsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.ProjectLabelsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ProjectLabelsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PrSerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.PrDescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustomerContactTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustomerAddressTextBox = New System.Windows.Forms.TextBox()
        Me.PrJobLocationTextBox = New System.Windows.Forms.TextBox()
        Me.PrStartDateTextBox = New System.Windows.Forms.TextBox()
        Me.PrEndDateTextBox = New System.Windows.Forms.TextBox()
        Me.PrReferanceTextBox = New System.Windows.Forms.TextBox()
        Me.PrSupervisorTextBox = New System.Windows.Forms.TextBox()
        Me.PrAssignedPersonTextBox = New System.Windows.Forms.TextBox()
        Me.PrEstAmtTextBox = New System.Windows.Forms.TextBox()
        Me.PrNotesTextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom1TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom2TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom3TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom4TextBox = New System.Windows.Forms.TextBox()
        Me.PrCustom5TextBox = New System.Windows.Forms.TextBox()
        Me.SaveAndClose = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectLabelsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectLabelsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectLabelsTBLBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Custom5LBL
        '
        Me.Custom5LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatAppearance.BorderSize = 0
        Me.Custom5LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom5LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom5LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom5LBL.ForeColor = System.Drawing.Color.White
        Me.Custom5LBL.Location = New System.Drawing.Point(15, 523)
        Me.Custom5LBL.Name = "Custom5LBL"
        Me.Custom5LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom5LBL.TabIndex = 554
        Me.Custom5LBL.Text = "Custom 05"
        Me.Custom5LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom5LBL.UseVisualStyleBackColor = False
        '
        'Custom4LBL
        '
        Me.Custom4LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatAppearance.BorderSize = 0
        Me.Custom4LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom4LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom4LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom4LBL.ForeColor = System.Drawing.Color.White
        Me.Custom4LBL.Location = New System.Drawing.Point(15, 495)
        Me.Custom4LBL.Name = "Custom4LBL"
        Me.Custom4LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom4LBL.TabIndex = 552
        Me.Custom4LBL.Text = "Custom 04"
        Me.Custom4LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom4LBL.UseVisualStyleBackColor = False
        '
        'Custom3LBL
        '
        Me.Custom3LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatAppearance.BorderSize = 0
        Me.Custom3LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom3LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom3LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom3LBL.ForeColor = System.Drawing.Color.White
        Me.Custom3LBL.Location = New System.Drawing.Point(15, 467)
        Me.Custom3LBL.Name = "Custom3LBL"
        Me.Custom3LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom3LBL.TabIndex = 550
        Me.Custom3LBL.Text = "Custom 03"
        Me.Custom3LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom3LBL.UseVisualStyleBackColor = False
        '
        'Custom2LBL
        '
        Me.Custom2LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatAppearance.BorderSize = 0
        Me.Custom2LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom2LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom2LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom2LBL.ForeColor = System.Drawing.Color.White
        Me.Custom2LBL.Location = New System.Drawing.Point(15, 439)
        Me.Custom2LBL.Name = "Custom2LBL"
        Me.Custom2LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom2LBL.TabIndex = 548
        Me.Custom2LBL.Text = "Custom 02"
        Me.Custom2LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom2LBL.UseVisualStyleBackColor = False
        '
        'Custom1LBL
        '
        Me.Custom1LBL.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatAppearance.BorderSize = 0
        Me.Custom1LBL.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Custom1LBL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom1LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom1LBL.ForeColor = System.Drawing.Color.White
        Me.Custom1LBL.Location = New System.Drawing.Point(15, 411)
        Me.Custom1LBL.Name = "Custom1LBL"
        Me.Custom1LBL.Size = New System.Drawing.Size(128, 22)
        Me.Custom1LBL.TabIndex = 546
        Me.Custom1LBL.Text = "Custom 01"
        Me.Custom1LBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Custom1LBL.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(15, 326)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(128, 22)
        Me.Button5.TabIndex = 541
        Me.Button5.Text = "Assigned Persons"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(15, 46)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(128, 22)
        Me.Button26.TabIndex = 539
        Me.Button26.Text = "Serial Number"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.Location = New System.Drawing.Point(15, 382)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(128, 22)
        Me.Button22.TabIndex = 538
        Me.Button22.Text = "Notes"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(15, 298)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(128, 22)
        Me.Button21.TabIndex = 537
        Me.Button21.Text = "Supervisor"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(15, 270)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(128, 22)
        Me.Button20.TabIndex = 536
        Me.Button20.Text = "Reference"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(15, 354)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(128, 22)
        Me.Button13.TabIndex = 535
        Me.Button13.Text = "Estimated Amount"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(15, 242)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(128, 22)
        Me.Button11.TabIndex = 534
        Me.Button11.Text = "Est End Date"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(15, 214)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(128, 22)
        Me.Button10.TabIndex = 533
        Me.Button10.Text = "Start Date"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(15, 186)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(128, 22)
        Me.Button9.TabIndex = 532
        Me.Button9.Text = "Job Location"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(15, 130)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(128, 22)
        Me.Button8.TabIndex = 531
        Me.Button8.Text = "Customer Contact No"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(15, 158)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 22)
        Me.Button6.TabIndex = 529
        Me.Button6.Text = "Customer Address"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(15, 102)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 22)
        Me.Button3.TabIndex = 527
        Me.Button3.Text = "Customer Name"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(15, 74)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 22)
        Me.Button2.TabIndex = 525
        Me.Button2.Text = "Description"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProjectLabelsTBLBindingSource
        '
        Me.ProjectLabelsTBLBindingSource.DataMember = "ProjectLabelsTBL"
        Me.ProjectLabelsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'ProjectLabelsTBLTableAdapter
        '
        Me.ProjectLabelsTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Me.ProjectLabelsTBLTableAdapter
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
        'ProjectLabelsTBLBindingNavigator
        '
        Me.ProjectLabelsTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ProjectLabelsTBLBindingNavigator.BindingSource = Me.ProjectLabelsTBLBindingSource
        Me.ProjectLabelsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProjectLabelsTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ProjectLabelsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ProjectLabelsTBLBindingNavigatorSaveItem})
        Me.ProjectLabelsTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProjectLabelsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProjectLabelsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProjectLabelsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProjectLabelsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProjectLabelsTBLBindingNavigator.Name = "ProjectLabelsTBLBindingNavigator"
        Me.ProjectLabelsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProjectLabelsTBLBindingNavigator.Size = New System.Drawing.Size(1098, 25)
        Me.ProjectLabelsTBLBindingNavigator.TabIndex = 555
        Me.ProjectLabelsTBLBindingNavigator.Text = "BindingNavigator1"
        Me.ProjectLabelsTBLBindingNavigator.Visible = False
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
        'ProjectLabelsTBLBindingNavigatorSaveItem
        '
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("ProjectLabelsTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.Name = "ProjectLabelsTBLBindingNavigatorSaveItem"
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ProjectLabelsTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PrSerialNumberTextBox
        '
        Me.PrSerialNumberTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrSerialNumberTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrSerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrSerialNumber", True))
        Me.PrSerialNumberTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrSerialNumberTextBox.Location = New System.Drawing.Point(143, 46)
        Me.PrSerialNumberTextBox.Name = "PrSerialNumberTextBox"
        Me.PrSerialNumberTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrSerialNumberTextBox.TabIndex = 558
        '
        'PrDescriptionTextBox
        '
        Me.PrDescriptionTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrDescriptionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrDescription", True))
        Me.PrDescriptionTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrDescriptionTextBox.Location = New System.Drawing.Point(143, 74)
        Me.PrDescriptionTextBox.Name = "PrDescriptionTextBox"
        Me.PrDescriptionTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrDescriptionTextBox.TabIndex = 560
        '
        'PrCustomerNameTextBox
        '
        Me.PrCustomerNameTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrCustomerNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrCustomerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustomerName", True))
        Me.PrCustomerNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrCustomerNameTextBox.Location = New System.Drawing.Point(143, 102)
        Me.PrCustomerNameTextBox.Name = "PrCustomerNameTextBox"
        Me.PrCustomerNameTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrCustomerNameTextBox.TabIndex = 562
        '
        'PrCustomerContactTextBox
        '
        Me.PrCustomerContactTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrCustomerContactTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrCustomerContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustomerContact", True))
        Me.PrCustomerContactTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrCustomerContactTextBox.Location = New System.Drawing.Point(143, 130)
        Me.PrCustomerContactTextBox.Name = "PrCustomerContactTextBox"
        Me.PrCustomerContactTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrCustomerContactTextBox.TabIndex = 564
        '
        'PrCustomerAddressTextBox
        '
        Me.PrCustomerAddressTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrCustomerAddressTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrCustomerAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustomerAddress", True))
        Me.PrCustomerAddressTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrCustomerAddressTextBox.Location = New System.Drawing.Point(143, 158)
        Me.PrCustomerAddressTextBox.Name = "PrCustomerAddressTextBox"
        Me.PrCustomerAddressTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrCustomerAddressTextBox.TabIndex = 566
        '
        'PrJobLocationTextBox
        '
        Me.PrJobLocationTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrJobLocationTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrJobLocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrJobLocation", True))
        Me.PrJobLocationTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrJobLocationTextBox.Location = New System.Drawing.Point(143, 186)
        Me.PrJobLocationTextBox.Name = "PrJobLocationTextBox"
        Me.PrJobLocationTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrJobLocationTextBox.TabIndex = 568
        '
        'PrStartDateTextBox
        '
        Me.PrStartDateTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrStartDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrStartDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrStartDate", True))
        Me.PrStartDateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrStartDateTextBox.Location = New System.Drawing.Point(143, 214)
        Me.PrStartDateTextBox.Name = "PrStartDateTextBox"
        Me.PrStartDateTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrStartDateTextBox.TabIndex = 570
        '
        'PrEndDateTextBox
        '
        Me.PrEndDateTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrEndDateTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrEndDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrEndDate", True))
        Me.PrEndDateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrEndDateTextBox.Location = New System.Drawing.Point(143, 242)
        Me.PrEndDateTextBox.Name = "PrEndDateTextBox"
        Me.PrEndDateTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrEndDateTextBox.TabIndex = 572
        '
        'PrReferanceTextBox
        '
        Me.PrReferanceTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrReferanceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrReferanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrReferance", True))
        Me.PrReferanceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrReferanceTextBox.Location = New System.Drawing.Point(143, 270)
        Me.PrReferanceTextBox.Name = "PrReferanceTextBox"
        Me.PrReferanceTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrReferanceTextBox.TabIndex = 574
        '
        'PrSupervisorTextBox
        '
        Me.PrSupervisorTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrSupervisorTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrSupervisorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrSupervisor", True))
        Me.PrSupervisorTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrSupervisorTextBox.Location = New System.Drawing.Point(143, 298)
        Me.PrSupervisorTextBox.Name = "PrSupervisorTextBox"
        Me.PrSupervisorTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrSupervisorTextBox.TabIndex = 576
        '
        'PrAssignedPersonTextBox
        '
        Me.PrAssignedPersonTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrAssignedPersonTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrAssignedPersonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrAssignedPerson", True))
        Me.PrAssignedPersonTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrAssignedPersonTextBox.Location = New System.Drawing.Point(143, 326)
        Me.PrAssignedPersonTextBox.Name = "PrAssignedPersonTextBox"
        Me.PrAssignedPersonTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrAssignedPersonTextBox.TabIndex = 578
        '
        'PrEstAmtTextBox
        '
        Me.PrEstAmtTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrEstAmtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrEstAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrEstAmt", True))
        Me.PrEstAmtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrEstAmtTextBox.Location = New System.Drawing.Point(143, 354)
        Me.PrEstAmtTextBox.Name = "PrEstAmtTextBox"
        Me.PrEstAmtTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrEstAmtTextBox.TabIndex = 580
        '
        'PrNotesTextBox
        '
        Me.PrNotesTextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrNotesTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrNotes", True))
        Me.PrNotesTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrNotesTextBox.Location = New System.Drawing.Point(143, 382)
        Me.PrNotesTextBox.Name = "PrNotesTextBox"
        Me.PrNotesTextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrNotesTextBox.TabIndex = 582
        '
        'PrCustom1TextBox
        '
        Me.PrCustom1TextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrCustom1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrCustom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom1", True))
        Me.PrCustom1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrCustom1TextBox.Location = New System.Drawing.Point(143, 411)
        Me.PrCustom1TextBox.Name = "PrCustom1TextBox"
        Me.PrCustom1TextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrCustom1TextBox.TabIndex = 584
        '
        'PrCustom2TextBox
        '
        Me.PrCustom2TextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrCustom2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrCustom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom2", True))
        Me.PrCustom2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrCustom2TextBox.Location = New System.Drawing.Point(143, 439)
        Me.PrCustom2TextBox.Name = "PrCustom2TextBox"
        Me.PrCustom2TextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrCustom2TextBox.TabIndex = 586
        '
        'PrCustom3TextBox
        '
        Me.PrCustom3TextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrCustom3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrCustom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom3", True))
        Me.PrCustom3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrCustom3TextBox.Location = New System.Drawing.Point(143, 467)
        Me.PrCustom3TextBox.Name = "PrCustom3TextBox"
        Me.PrCustom3TextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrCustom3TextBox.TabIndex = 588
        '
        'PrCustom4TextBox
        '
        Me.PrCustom4TextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrCustom4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrCustom4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom4", True))
        Me.PrCustom4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrCustom4TextBox.Location = New System.Drawing.Point(143, 495)
        Me.PrCustom4TextBox.Name = "PrCustom4TextBox"
        Me.PrCustom4TextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrCustom4TextBox.TabIndex = 590
        '
        'PrCustom5TextBox
        '
        Me.PrCustom5TextBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PrCustom5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrCustom5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectLabelsTBLBindingSource, "PrCustom5", True))
        Me.PrCustom5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PrCustom5TextBox.Location = New System.Drawing.Point(143, 523)
        Me.PrCustom5TextBox.Name = "PrCustom5TextBox"
        Me.PrCustom5TextBox.Size = New System.Drawing.Size(218, 22)
        Me.PrCustom5TextBox.TabIndex = 592
        '
        'SaveAndClose
        '
        Me.SaveAndClose.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SaveAndClose.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveAndClose.FlatAppearance.BorderSize = 0
        Me.SaveAndClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveAndClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveAndClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveAndClose.ForeColor = System.Drawing.Color.White
        Me.SaveAndClose.Location = New System.Drawing.Point(15, 555)
        Me.SaveAndClose.Name = "SaveAndClose"
        Me.SaveAndClose.Size = New System.Drawing.Size(346, 31)
        Me.SaveAndClose.TabIndex = 593
        Me.SaveAndClose.Text = "Save"
        Me.SaveAndClose.UseVisualStyleBackColor = False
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
        Me.Button4.Location = New System.Drawing.Point(287, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 594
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
        Me.MoveLbl.Size = New System.Drawing.Size(378, 33)
        Me.MoveLbl.TabIndex = 595
        Me.MoveLbl.Text = "  Edit Project Labels"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelEditFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(378, 599)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.SaveAndClose)
        Me.Controls.Add(Me.PrSerialNumberTextBox)
        Me.Controls.Add(Me.PrDescriptionTextBox)
        Me.Controls.Add(Me.PrCustomerNameTextBox)
        Me.Controls.Add(Me.PrCustomerContactTextBox)
        Me.Controls.Add(Me.PrCustomerAddressTextBox)
        Me.Controls.Add(Me.PrJobLocationTextBox)
        Me.Controls.Add(Me.PrStartDateTextBox)
        Me.Controls.Add(Me.PrEndDateTextBox)
        Me.Controls.Add(Me.PrReferanceTextBox)
        Me.Controls.Add(Me.PrSupervisorTextBox)
        Me.Controls.Add(Me.PrAssignedPersonTextBox)
        Me.Controls.Add(Me.PrEstAmtTextBox)
        Me.Controls.Add(Me.PrNotesTextBox)
        Me.Controls.Add(Me.PrCustom1TextBox)
        Me.Controls.Add(Me.PrCustom2TextBox)
        Me.Controls.Add(Me.PrCustom3TextBox)
        Me.Controls.Add(Me.PrCustom4TextBox)
        Me.Controls.Add(Me.PrCustom5TextBox)
        Me.Controls.Add(Me.ProjectLabelsTBLBindingNavigator)
        Me.Controls.Add(Me.Custom5LBL)
        Me.Controls.Add(Me.Custom4LBL)
        Me.Controls.Add(Me.Custom3LBL)
        Me.Controls.Add(Me.Custom2LBL)
        Me.Controls.Add(Me.Custom1LBL)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "LabelEditFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LabelEditFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectLabelsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectLabelsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectLabelsTBLBindingNavigator.ResumeLayout(False)
        Me.ProjectLabelsTBLBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Custom5LBL As Button
    Friend WithEvents Custom4LBL As Button
    Friend WithEvents Custom3LBL As Button
    Friend WithEvents Custom2LBL As Button
    Friend WithEvents Custom1LBL As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ProjectLabelsTBLBindingSource As BindingSource
    Friend WithEvents ProjectLabelsTBLTableAdapter As DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProjectLabelsTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents ProjectLabelsTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents PrSerialNumberTextBox As TextBox
    Friend WithEvents PrDescriptionTextBox As TextBox
    Friend WithEvents PrCustomerNameTextBox As TextBox
    Friend WithEvents PrCustomerContactTextBox As TextBox
    Friend WithEvents PrCustomerAddressTextBox As TextBox
    Friend WithEvents PrJobLocationTextBox As TextBox
    Friend WithEvents PrStartDateTextBox As TextBox
    Friend WithEvents PrEndDateTextBox As TextBox
    Friend WithEvents PrReferanceTextBox As TextBox
    Friend WithEvents PrSupervisorTextBox As TextBox
    Friend WithEvents PrAssignedPersonTextBox As TextBox
    Friend WithEvents PrEstAmtTextBox As TextBox
    Friend WithEvents PrNotesTextBox As TextBox
    Friend WithEvents PrCustom1TextBox As TextBox
    Friend WithEvents PrCustom2TextBox As TextBox
    Friend WithEvents PrCustom3TextBox As TextBox
    Friend WithEvents PrCustom4TextBox As TextBox
    Friend WithEvents PrCustom5TextBox As TextBox
    Friend WithEvents SaveAndClose As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
End Class
