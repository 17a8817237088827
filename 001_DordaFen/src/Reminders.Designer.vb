<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reminders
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
        Dim RemDescriptionLabel As System.Windows.Forms.Label
        Dim RemVoucherLabel As System.Windows.Forms.Label
        Dim RemVoucherNumberLabel As System.Windows.Forms.Label
        Dim RemPartyLabel As System.Windows.Forms.Label
        Dim RemDescriptionLabel2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim LedNameLabel As System.Windows.Forms.Label
        Dim LedAddressLabel As System.Windows.Forms.Label
        Dim LedMobNoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reminders))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CompletedCound = New System.Windows.Forms.Button()
        Me.finishedbtn = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.allcount = New System.Windows.Forms.Button()
        Me.allbtn = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.HoldCound = New System.Windows.Forms.Button()
        Me.holdbtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.UpcomingCount = New System.Windows.Forms.Button()
        Me.Upcoming10DaysBTN = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.PendingCound = New System.Windows.Forms.Button()
        Me.Pendingbtn = New System.Windows.Forms.Button()
        Me.SelectionLbl = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RemPartyLabel1 = New System.Windows.Forms.Label()
        Me.ReminderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.RemVoucherNumberLabel1 = New System.Windows.Forms.Label()
        Me.RemVoucherLabel1 = New System.Windows.Forms.Label()
        Me.RemDescriptionLabel1 = New System.Windows.Forms.Label()
        Me.ReminderBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ReminderBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ReminderDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.SMSBtn = New System.Windows.Forms.Button()
        Me.refreshBtn = New System.Windows.Forms.Button()
        Me.FillByDateRageReminderBranchRemStatusToolStrip = New System.Windows.Forms.ToolStrip()
        Me.RemDateToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.RemDateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ReminderBranchToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ReminderBranchToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.RemStatusToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.RemStatusToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByDateRageReminderBranchRemStatusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StartDate = New System.Windows.Forms.DateTimePicker()
        Me.EndDate = New System.Windows.Forms.DateTimePicker()
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip = New System.Windows.Forms.ToolStrip()
        Me.RemDateToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.RemDateToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.RemDate2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.RemDate2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ReminderBranchToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ReminderBranchToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.RemStatusToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.RemStatusToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillBy2DateRangeReminderBranchRemStatusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CndBtn = New System.Windows.Forms.Button()
        Me.RemDescriptionLabel3 = New System.Windows.Forms.Label()
        Me.RemVoucherLabel3 = New System.Windows.Forms.Label()
        Me.RemVoucherNumberLabel3 = New System.Windows.Forms.Label()
        Me.RemPartyLabel3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FillByReminderBranchRemStatusToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ReminderBranchToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ReminderBranchToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.RemStatusToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.RemStatusToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByReminderBranchRemStatusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByReminderBranchToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ReminderBranchToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ReminderBranchToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByReminderBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button13 = New System.Windows.Forms.Button()
        Me.todaycount = New System.Windows.Forms.Button()
        Me.todaybtn = New System.Windows.Forms.Button()
        Me.LedNameTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedAddressTextBox = New System.Windows.Forms.TextBox()
        Me.LedMobNoTextBox = New System.Windows.Forms.TextBox()
        Me.FillByEqlLedNameToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedNameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedNameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByEqlLedNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ReminderTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ReminderTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        RemDescriptionLabel = New System.Windows.Forms.Label()
        RemVoucherLabel = New System.Windows.Forms.Label()
        RemVoucherNumberLabel = New System.Windows.Forms.Label()
        RemPartyLabel = New System.Windows.Forms.Label()
        RemDescriptionLabel2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        LedNameLabel = New System.Windows.Forms.Label()
        LedAddressLabel = New System.Windows.Forms.Label()
        LedMobNoLabel = New System.Windows.Forms.Label()
        CType(Me.ReminderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReminderBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReminderBindingNavigator.SuspendLayout()
        CType(Me.ReminderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByDateRageReminderBranchRemStatusToolStrip.SuspendLayout()
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.SuspendLayout()
        Me.FillByReminderBranchRemStatusToolStrip.SuspendLayout()
        Me.FillByReminderBranchToolStrip.SuspendLayout()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByEqlLedNameToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'RemDescriptionLabel
        '
        RemDescriptionLabel.AutoSize = True
        RemDescriptionLabel.Location = New System.Drawing.Point(147, 446)
        RemDescriptionLabel.Name = "RemDescriptionLabel"
        RemDescriptionLabel.Size = New System.Drawing.Size(88, 13)
        RemDescriptionLabel.TabIndex = 0
        RemDescriptionLabel.Text = "Rem Description:"
        '
        'RemVoucherLabel
        '
        RemVoucherLabel.AutoSize = True
        RemVoucherLabel.Location = New System.Drawing.Point(418, 426)
        RemVoucherLabel.Name = "RemVoucherLabel"
        RemVoucherLabel.Size = New System.Drawing.Size(75, 13)
        RemVoucherLabel.TabIndex = 2
        RemVoucherLabel.Text = "Rem Voucher:"
        '
        'RemVoucherNumberLabel
        '
        RemVoucherNumberLabel.AutoSize = True
        RemVoucherNumberLabel.Location = New System.Drawing.Point(673, 410)
        RemVoucherNumberLabel.Name = "RemVoucherNumberLabel"
        RemVoucherNumberLabel.Size = New System.Drawing.Size(115, 13)
        RemVoucherNumberLabel.TabIndex = 4
        RemVoucherNumberLabel.Text = "Rem Voucher Number:"
        '
        'RemPartyLabel
        '
        RemPartyLabel.AutoSize = True
        RemPartyLabel.Location = New System.Drawing.Point(459, 518)
        RemPartyLabel.Name = "RemPartyLabel"
        RemPartyLabel.Size = New System.Drawing.Size(59, 13)
        RemPartyLabel.TabIndex = 6
        RemPartyLabel.Text = "Rem Party:"
        '
        'RemDescriptionLabel2
        '
        RemDescriptionLabel2.BackColor = System.Drawing.Color.Teal
        RemDescriptionLabel2.ForeColor = System.Drawing.Color.White
        RemDescriptionLabel2.Location = New System.Drawing.Point(12, 479)
        RemDescriptionLabel2.Name = "RemDescriptionLabel2"
        RemDescriptionLabel2.Size = New System.Drawing.Size(264, 20)
        RemDescriptionLabel2.TabIndex = 0
        RemDescriptionLabel2.Text = "Notes"
        RemDescriptionLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.Teal
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(282, 479)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(102, 20)
        Label1.TabIndex = 898
        Label1.Text = "Voucher"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.Teal
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(282, 504)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(102, 20)
        Label2.TabIndex = 899
        Label2.Text = "Voucher Number"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.Teal
        Label3.ForeColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(282, 529)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(102, 20)
        Label3.TabIndex = 900
        Label3.Text = "Party"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.Teal
        Label4.ForeColor = System.Drawing.Color.White
        Label4.Location = New System.Drawing.Point(282, 554)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(102, 20)
        Label4.TabIndex = 901
        Label4.Text = "Party Mob"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.BackColor = System.Drawing.Color.Teal
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Location = New System.Drawing.Point(762, 479)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(264, 20)
        Label6.TabIndex = 903
        Label6.Text = "Address"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LedNameLabel
        '
        LedNameLabel.AutoSize = True
        LedNameLabel.Location = New System.Drawing.Point(1085, 67)
        LedNameLabel.Name = "LedNameLabel"
        LedNameLabel.Size = New System.Drawing.Size(59, 13)
        LedNameLabel.TabIndex = 0
        LedNameLabel.Text = "Led Name:"
        '
        'LedAddressLabel
        '
        LedAddressLabel.AutoSize = True
        LedAddressLabel.Location = New System.Drawing.Point(1075, 93)
        LedAddressLabel.Name = "LedAddressLabel"
        LedAddressLabel.Size = New System.Drawing.Size(69, 13)
        LedAddressLabel.TabIndex = 2
        LedAddressLabel.Text = "Led Address:"
        '
        'LedMobNoLabel
        '
        LedMobNoLabel.AutoSize = True
        LedMobNoLabel.Location = New System.Drawing.Point(1125, 206)
        LedMobNoLabel.Name = "LedMobNoLabel"
        LedMobNoLabel.Size = New System.Drawing.Size(69, 13)
        LedMobNoLabel.TabIndex = 0
        LedMobNoLabel.Text = "Led Mob No:"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.MidnightBlue
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MidnightBlue
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MidnightBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(693, 45)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 24)
        Me.Button3.TabIndex = 880
        Me.Button3.Text = "Finished"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'CompletedCound
        '
        Me.CompletedCound.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.CompletedCound.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateBlue
        Me.CompletedCound.FlatAppearance.BorderSize = 0
        Me.CompletedCound.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.CompletedCound.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateBlue
        Me.CompletedCound.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateBlue
        Me.CompletedCound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CompletedCound.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompletedCound.ForeColor = System.Drawing.Color.White
        Me.CompletedCound.Location = New System.Drawing.Point(693, 69)
        Me.CompletedCound.Name = "CompletedCound"
        Me.CompletedCound.Size = New System.Drawing.Size(118, 41)
        Me.CompletedCound.TabIndex = 881
        Me.CompletedCound.Text = "0"
        Me.CompletedCound.UseVisualStyleBackColor = False
        '
        'finishedbtn
        '
        Me.finishedbtn.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.finishedbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.finishedbtn.FlatAppearance.BorderSize = 0
        Me.finishedbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.finishedbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.finishedbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.finishedbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.finishedbtn.ForeColor = System.Drawing.Color.White
        Me.finishedbtn.Image = CType(resources.GetObject("finishedbtn.Image"), System.Drawing.Image)
        Me.finishedbtn.Location = New System.Drawing.Point(811, 69)
        Me.finishedbtn.Name = "finishedbtn"
        Me.finishedbtn.Size = New System.Drawing.Size(42, 41)
        Me.finishedbtn.TabIndex = 882
        Me.finishedbtn.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(864, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 24)
        Me.Button1.TabIndex = 876
        Me.Button1.Text = "All"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'allcount
        '
        Me.allcount.BackColor = System.Drawing.Color.CadetBlue
        Me.allcount.FlatAppearance.BorderColor = System.Drawing.Color.CadetBlue
        Me.allcount.FlatAppearance.BorderSize = 0
        Me.allcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.allcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.CadetBlue
        Me.allcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CadetBlue
        Me.allcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.allcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.allcount.ForeColor = System.Drawing.Color.White
        Me.allcount.Location = New System.Drawing.Point(864, 69)
        Me.allcount.Name = "allcount"
        Me.allcount.Size = New System.Drawing.Size(118, 41)
        Me.allcount.TabIndex = 877
        Me.allcount.Text = "0"
        Me.allcount.UseVisualStyleBackColor = False
        '
        'allbtn
        '
        Me.allbtn.BackColor = System.Drawing.Color.CadetBlue
        Me.allbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.allbtn.FlatAppearance.BorderSize = 0
        Me.allbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.allbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.allbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.allbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.allbtn.ForeColor = System.Drawing.Color.White
        Me.allbtn.Image = CType(resources.GetObject("allbtn.Image"), System.Drawing.Image)
        Me.allbtn.Location = New System.Drawing.Point(982, 69)
        Me.allbtn.Name = "allbtn"
        Me.allbtn.Size = New System.Drawing.Size(42, 41)
        Me.allbtn.TabIndex = 878
        Me.allbtn.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.DarkOliveGreen
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(522, 45)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 24)
        Me.Button5.TabIndex = 867
        Me.Button5.Text = "On Hold"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'HoldCound
        '
        Me.HoldCound.BackColor = System.Drawing.Color.Olive
        Me.HoldCound.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.HoldCound.FlatAppearance.BorderSize = 0
        Me.HoldCound.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.HoldCound.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.HoldCound.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.HoldCound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HoldCound.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldCound.ForeColor = System.Drawing.Color.White
        Me.HoldCound.Location = New System.Drawing.Point(522, 69)
        Me.HoldCound.Name = "HoldCound"
        Me.HoldCound.Size = New System.Drawing.Size(118, 41)
        Me.HoldCound.TabIndex = 868
        Me.HoldCound.Text = "0"
        Me.HoldCound.UseVisualStyleBackColor = False
        '
        'holdbtn
        '
        Me.holdbtn.BackColor = System.Drawing.Color.Olive
        Me.holdbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.holdbtn.FlatAppearance.BorderSize = 0
        Me.holdbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.holdbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.holdbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkKhaki
        Me.holdbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.holdbtn.ForeColor = System.Drawing.Color.White
        Me.holdbtn.Image = CType(resources.GetObject("holdbtn.Image"), System.Drawing.Image)
        Me.holdbtn.Location = New System.Drawing.Point(640, 69)
        Me.holdbtn.Name = "holdbtn"
        Me.holdbtn.Size = New System.Drawing.Size(42, 41)
        Me.holdbtn.TabIndex = 869
        Me.holdbtn.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Indigo
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Indigo
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Indigo
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(182, 45)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 24)
        Me.Button2.TabIndex = 864
        Me.Button2.Text = "Upcoming 10 Days"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'UpcomingCount
        '
        Me.UpcomingCount.BackColor = System.Drawing.Color.Purple
        Me.UpcomingCount.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.UpcomingCount.FlatAppearance.BorderSize = 0
        Me.UpcomingCount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.UpcomingCount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.UpcomingCount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.UpcomingCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpcomingCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpcomingCount.ForeColor = System.Drawing.Color.White
        Me.UpcomingCount.Location = New System.Drawing.Point(182, 69)
        Me.UpcomingCount.Name = "UpcomingCount"
        Me.UpcomingCount.Size = New System.Drawing.Size(118, 41)
        Me.UpcomingCount.TabIndex = 865
        Me.UpcomingCount.Text = "0"
        Me.UpcomingCount.UseVisualStyleBackColor = False
        '
        'Upcoming10DaysBTN
        '
        Me.Upcoming10DaysBTN.BackColor = System.Drawing.Color.Purple
        Me.Upcoming10DaysBTN.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Upcoming10DaysBTN.FlatAppearance.BorderSize = 0
        Me.Upcoming10DaysBTN.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Upcoming10DaysBTN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Upcoming10DaysBTN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Upcoming10DaysBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Upcoming10DaysBTN.ForeColor = System.Drawing.Color.White
        Me.Upcoming10DaysBTN.Image = CType(resources.GetObject("Upcoming10DaysBTN.Image"), System.Drawing.Image)
        Me.Upcoming10DaysBTN.Location = New System.Drawing.Point(300, 69)
        Me.Upcoming10DaysBTN.Name = "Upcoming10DaysBTN"
        Me.Upcoming10DaysBTN.Size = New System.Drawing.Size(42, 41)
        Me.Upcoming10DaysBTN.TabIndex = 866
        Me.Upcoming10DaysBTN.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.DarkGreen
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(352, 45)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(160, 24)
        Me.Button27.TabIndex = 861
        Me.Button27.Text = "Pending"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'PendingCound
        '
        Me.PendingCound.BackColor = System.Drawing.Color.ForestGreen
        Me.PendingCound.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.PendingCound.FlatAppearance.BorderSize = 0
        Me.PendingCound.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.PendingCound.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.PendingCound.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.PendingCound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PendingCound.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingCound.ForeColor = System.Drawing.Color.White
        Me.PendingCound.Location = New System.Drawing.Point(352, 69)
        Me.PendingCound.Name = "PendingCound"
        Me.PendingCound.Size = New System.Drawing.Size(118, 41)
        Me.PendingCound.TabIndex = 862
        Me.PendingCound.Text = "0"
        Me.PendingCound.UseVisualStyleBackColor = False
        '
        'Pendingbtn
        '
        Me.Pendingbtn.BackColor = System.Drawing.Color.ForestGreen
        Me.Pendingbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Pendingbtn.FlatAppearance.BorderSize = 0
        Me.Pendingbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Pendingbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Pendingbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Pendingbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pendingbtn.ForeColor = System.Drawing.Color.White
        Me.Pendingbtn.Image = CType(resources.GetObject("Pendingbtn.Image"), System.Drawing.Image)
        Me.Pendingbtn.Location = New System.Drawing.Point(470, 69)
        Me.Pendingbtn.Name = "Pendingbtn"
        Me.Pendingbtn.Size = New System.Drawing.Size(42, 41)
        Me.Pendingbtn.TabIndex = 863
        Me.Pendingbtn.UseVisualStyleBackColor = False
        '
        'SelectionLbl
        '
        Me.SelectionLbl.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.SelectionLbl.Location = New System.Drawing.Point(12, 113)
        Me.SelectionLbl.Name = "SelectionLbl"
        Me.SelectionLbl.Size = New System.Drawing.Size(1012, 16)
        Me.SelectionLbl.TabIndex = 883
        Me.SelectionLbl.Text = ".."
        Me.SelectionLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button4.Location = New System.Drawing.Point(959, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(81, 34)
        Me.Button4.TabIndex = 884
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
        Me.MoveLbl.Size = New System.Drawing.Size(1039, 33)
        Me.MoveLbl.TabIndex = 885
        Me.MoveLbl.Text = "  Reminders"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1150, 520)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1039, 587)
        Me.ShapeContainer1.TabIndex = 886
        Me.ShapeContainer1.TabStop = False
        '
        'RemPartyLabel1
        '
        Me.RemPartyLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReminderBindingSource, "RemParty", True))
        Me.RemPartyLabel1.Location = New System.Drawing.Point(524, 518)
        Me.RemPartyLabel1.Name = "RemPartyLabel1"
        Me.RemPartyLabel1.Size = New System.Drawing.Size(100, 23)
        Me.RemPartyLabel1.TabIndex = 7
        Me.RemPartyLabel1.Text = "Label1"
        '
        'ReminderBindingSource
        '
        Me.ReminderBindingSource.DataMember = "Reminder"
        Me.ReminderBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RemVoucherNumberLabel1
        '
        Me.RemVoucherNumberLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReminderBindingSource, "RemVoucherNumber", True))
        Me.RemVoucherNumberLabel1.Location = New System.Drawing.Point(794, 410)
        Me.RemVoucherNumberLabel1.Name = "RemVoucherNumberLabel1"
        Me.RemVoucherNumberLabel1.Size = New System.Drawing.Size(100, 23)
        Me.RemVoucherNumberLabel1.TabIndex = 5
        Me.RemVoucherNumberLabel1.Text = "Label1"
        '
        'RemVoucherLabel1
        '
        Me.RemVoucherLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReminderBindingSource, "RemVoucher", True))
        Me.RemVoucherLabel1.Location = New System.Drawing.Point(499, 426)
        Me.RemVoucherLabel1.Name = "RemVoucherLabel1"
        Me.RemVoucherLabel1.Size = New System.Drawing.Size(100, 23)
        Me.RemVoucherLabel1.TabIndex = 3
        Me.RemVoucherLabel1.Text = "Label1"
        '
        'RemDescriptionLabel1
        '
        Me.RemDescriptionLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReminderBindingSource, "RemDescription", True))
        Me.RemDescriptionLabel1.Location = New System.Drawing.Point(241, 446)
        Me.RemDescriptionLabel1.Name = "RemDescriptionLabel1"
        Me.RemDescriptionLabel1.Size = New System.Drawing.Size(100, 23)
        Me.RemDescriptionLabel1.TabIndex = 1
        Me.RemDescriptionLabel1.Text = "Label1"
        '
        'ReminderBindingNavigator
        '
        Me.ReminderBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ReminderBindingNavigator.BindingSource = Me.ReminderBindingSource
        Me.ReminderBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ReminderBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ReminderBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ReminderBindingNavigatorSaveItem})
        Me.ReminderBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ReminderBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ReminderBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ReminderBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ReminderBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ReminderBindingNavigator.Name = "ReminderBindingNavigator"
        Me.ReminderBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ReminderBindingNavigator.Size = New System.Drawing.Size(869, 25)
        Me.ReminderBindingNavigator.TabIndex = 887
        Me.ReminderBindingNavigator.Text = "BindingNavigator1"
        Me.ReminderBindingNavigator.Visible = False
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
        'ReminderBindingNavigatorSaveItem
        '
        Me.ReminderBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ReminderBindingNavigatorSaveItem.Image = CType(resources.GetObject("ReminderBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ReminderBindingNavigatorSaveItem.Name = "ReminderBindingNavigatorSaveItem"
        Me.ReminderBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ReminderBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ReminderDataGridView
        '
        Me.ReminderDataGridView.AllowUserToAddRows = False
        Me.ReminderDataGridView.AllowUserToDeleteRows = False
        Me.ReminderDataGridView.AutoGenerateColumns = False
        Me.ReminderDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ReminderDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReminderDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ReminderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReminderDataGridView.ColumnHeadersVisible = False
        Me.ReminderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.RemID})
        Me.ReminderDataGridView.DataSource = Me.ReminderBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReminderDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ReminderDataGridView.Location = New System.Drawing.Point(12, 132)
        Me.ReminderDataGridView.Name = "ReminderDataGridView"
        Me.ReminderDataGridView.ReadOnly = True
        Me.ReminderDataGridView.RowHeadersVisible = False
        Me.ReminderDataGridView.RowTemplate.Height = 26
        Me.ReminderDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReminderDataGridView.Size = New System.Drawing.Size(941, 333)
        Me.ReminderDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RemDate"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RemStatus"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "RemNote"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 350
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "RemVoucher"
        Me.DataGridViewTextBoxColumn9.HeaderText = "RemVoucher"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "RemVoucherNumber"
        Me.DataGridViewTextBoxColumn10.HeaderText = "RemVoucherNumber"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "RemParty"
        Me.DataGridViewTextBoxColumn11.HeaderText = "RemParty"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'RemID
        '
        Me.RemID.DataPropertyName = "RemID"
        Me.RemID.HeaderText = "RemID"
        Me.RemID.Name = "RemID"
        Me.RemID.ReadOnly = True
        Me.RemID.Visible = False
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
        Me.DeleteBtn.Location = New System.Drawing.Point(973, 267)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(52, 55)
        Me.DeleteBtn.TabIndex = 890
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
        Me.EditBtn.Location = New System.Drawing.Point(973, 211)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(52, 55)
        Me.EditBtn.TabIndex = 889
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
        Me.NewBtn.Location = New System.Drawing.Point(973, 155)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(52, 55)
        Me.NewBtn.TabIndex = 888
        Me.NewBtn.Text = "New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'SMSBtn
        '
        Me.SMSBtn.BackColor = System.Drawing.Color.DarkMagenta
        Me.SMSBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SMSBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SMSBtn.FlatAppearance.BorderSize = 0
        Me.SMSBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SMSBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SMSBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SMSBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.SMSBtn.ForeColor = System.Drawing.Color.White
        Me.SMSBtn.Image = CType(resources.GetObject("SMSBtn.Image"), System.Drawing.Image)
        Me.SMSBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SMSBtn.Location = New System.Drawing.Point(973, 379)
        Me.SMSBtn.Name = "SMSBtn"
        Me.SMSBtn.Size = New System.Drawing.Size(52, 55)
        Me.SMSBtn.TabIndex = 892
        Me.SMSBtn.Text = "SMS"
        Me.SMSBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SMSBtn.UseVisualStyleBackColor = False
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
        Me.refreshBtn.Location = New System.Drawing.Point(973, 323)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(52, 55)
        Me.refreshBtn.TabIndex = 891
        Me.refreshBtn.Text = "Fresh"
        Me.refreshBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.refreshBtn.UseVisualStyleBackColor = False
        '
        'FillByDateRageReminderBranchRemStatusToolStrip
        '
        Me.FillByDateRageReminderBranchRemStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemDateToolStripLabel, Me.RemDateToolStripTextBox, Me.ReminderBranchToolStripLabel, Me.ReminderBranchToolStripTextBox, Me.RemStatusToolStripLabel, Me.RemStatusToolStripTextBox, Me.FillByDateRageReminderBranchRemStatusToolStripButton})
        Me.FillByDateRageReminderBranchRemStatusToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByDateRageReminderBranchRemStatusToolStrip.Name = "FillByDateRageReminderBranchRemStatusToolStrip"
        Me.FillByDateRageReminderBranchRemStatusToolStrip.Size = New System.Drawing.Size(864, 25)
        Me.FillByDateRageReminderBranchRemStatusToolStrip.TabIndex = 893
        Me.FillByDateRageReminderBranchRemStatusToolStrip.Text = "FillByDateRageReminderBranchRemStatusToolStrip"
        Me.FillByDateRageReminderBranchRemStatusToolStrip.Visible = False
        '
        'RemDateToolStripLabel
        '
        Me.RemDateToolStripLabel.Name = "RemDateToolStripLabel"
        Me.RemDateToolStripLabel.Size = New System.Drawing.Size(58, 22)
        Me.RemDateToolStripLabel.Text = "RemDate:"
        '
        'RemDateToolStripTextBox
        '
        Me.RemDateToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RemDateToolStripTextBox.Name = "RemDateToolStripTextBox"
        Me.RemDateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ReminderBranchToolStripLabel
        '
        Me.ReminderBranchToolStripLabel.Name = "ReminderBranchToolStripLabel"
        Me.ReminderBranchToolStripLabel.Size = New System.Drawing.Size(98, 22)
        Me.ReminderBranchToolStripLabel.Text = "ReminderBranch:"
        '
        'ReminderBranchToolStripTextBox
        '
        Me.ReminderBranchToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ReminderBranchToolStripTextBox.Name = "ReminderBranchToolStripTextBox"
        Me.ReminderBranchToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'RemStatusToolStripLabel
        '
        Me.RemStatusToolStripLabel.Name = "RemStatusToolStripLabel"
        Me.RemStatusToolStripLabel.Size = New System.Drawing.Size(66, 22)
        Me.RemStatusToolStripLabel.Text = "RemStatus:"
        '
        'RemStatusToolStripTextBox
        '
        Me.RemStatusToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RemStatusToolStripTextBox.Name = "RemStatusToolStripTextBox"
        Me.RemStatusToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByDateRageReminderBranchRemStatusToolStripButton
        '
        Me.FillByDateRageReminderBranchRemStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByDateRageReminderBranchRemStatusToolStripButton.Name = "FillByDateRageReminderBranchRemStatusToolStripButton"
        Me.FillByDateRageReminderBranchRemStatusToolStripButton.Size = New System.Drawing.Size(233, 22)
        Me.FillByDateRageReminderBranchRemStatusToolStripButton.Text = "FillByDateRageReminderBranchRemStatus"
        '
        'StartDate
        '
        Me.StartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDate.Location = New System.Drawing.Point(1071, 277)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(129, 20)
        Me.StartDate.TabIndex = 894
        '
        'EndDate
        '
        Me.EndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndDate.Location = New System.Drawing.Point(1071, 315)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(129, 20)
        Me.EndDate.TabIndex = 895
        '
        'FillBy2DateRangeReminderBranchRemStatusToolStrip
        '
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemDateToolStripLabel1, Me.RemDateToolStripTextBox1, Me.RemDate2ToolStripLabel, Me.RemDate2ToolStripTextBox, Me.ReminderBranchToolStripLabel1, Me.ReminderBranchToolStripTextBox1, Me.RemStatusToolStripLabel1, Me.RemStatusToolStripTextBox1, Me.FillBy2DateRangeReminderBranchRemStatusToolStripButton})
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.Name = "FillBy2DateRangeReminderBranchRemStatusToolStrip"
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.Size = New System.Drawing.Size(864, 25)
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.TabIndex = 896
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.Text = "FillBy2DateRangeReminderBranchRemStatusToolStrip"
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.Visible = False
        '
        'RemDateToolStripLabel1
        '
        Me.RemDateToolStripLabel1.Name = "RemDateToolStripLabel1"
        Me.RemDateToolStripLabel1.Size = New System.Drawing.Size(58, 22)
        Me.RemDateToolStripLabel1.Text = "RemDate:"
        '
        'RemDateToolStripTextBox1
        '
        Me.RemDateToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RemDateToolStripTextBox1.Name = "RemDateToolStripTextBox1"
        Me.RemDateToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'RemDate2ToolStripLabel
        '
        Me.RemDate2ToolStripLabel.Name = "RemDate2ToolStripLabel"
        Me.RemDate2ToolStripLabel.Size = New System.Drawing.Size(64, 22)
        Me.RemDate2ToolStripLabel.Text = "RemDate2:"
        '
        'RemDate2ToolStripTextBox
        '
        Me.RemDate2ToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RemDate2ToolStripTextBox.Name = "RemDate2ToolStripTextBox"
        Me.RemDate2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ReminderBranchToolStripLabel1
        '
        Me.ReminderBranchToolStripLabel1.Name = "ReminderBranchToolStripLabel1"
        Me.ReminderBranchToolStripLabel1.Size = New System.Drawing.Size(98, 22)
        Me.ReminderBranchToolStripLabel1.Text = "ReminderBranch:"
        '
        'ReminderBranchToolStripTextBox1
        '
        Me.ReminderBranchToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ReminderBranchToolStripTextBox1.Name = "ReminderBranchToolStripTextBox1"
        Me.ReminderBranchToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'RemStatusToolStripLabel1
        '
        Me.RemStatusToolStripLabel1.Name = "RemStatusToolStripLabel1"
        Me.RemStatusToolStripLabel1.Size = New System.Drawing.Size(66, 22)
        Me.RemStatusToolStripLabel1.Text = "RemStatus:"
        '
        'RemStatusToolStripTextBox1
        '
        Me.RemStatusToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RemStatusToolStripTextBox1.Name = "RemStatusToolStripTextBox1"
        Me.RemStatusToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillBy2DateRangeReminderBranchRemStatusToolStripButton
        '
        Me.FillBy2DateRangeReminderBranchRemStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBy2DateRangeReminderBranchRemStatusToolStripButton.Name = "FillBy2DateRangeReminderBranchRemStatusToolStripButton"
        Me.FillBy2DateRangeReminderBranchRemStatusToolStripButton.Size = New System.Drawing.Size(246, 19)
        Me.FillBy2DateRangeReminderBranchRemStatusToolStripButton.Text = "FillBy2DateRangeReminderBranchRemStatus"
        '
        'CndBtn
        '
        Me.CndBtn.Location = New System.Drawing.Point(1167, 379)
        Me.CndBtn.Name = "CndBtn"
        Me.CndBtn.Size = New System.Drawing.Size(66, 38)
        Me.CndBtn.TabIndex = 897
        Me.CndBtn.Text = "Button6"
        Me.CndBtn.UseVisualStyleBackColor = True
        '
        'RemDescriptionLabel3
        '
        Me.RemDescriptionLabel3.BackColor = System.Drawing.Color.SkyBlue
        Me.RemDescriptionLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReminderBindingSource, "RemDescription", True))
        Me.RemDescriptionLabel3.Location = New System.Drawing.Point(12, 499)
        Me.RemDescriptionLabel3.Name = "RemDescriptionLabel3"
        Me.RemDescriptionLabel3.Size = New System.Drawing.Size(264, 75)
        Me.RemDescriptionLabel3.TabIndex = 1
        Me.RemDescriptionLabel3.Text = "Label1"
        '
        'RemVoucherLabel3
        '
        Me.RemVoucherLabel3.BackColor = System.Drawing.Color.SkyBlue
        Me.RemVoucherLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReminderBindingSource, "RemVoucher", True))
        Me.RemVoucherLabel3.Location = New System.Drawing.Point(383, 479)
        Me.RemVoucherLabel3.Name = "RemVoucherLabel3"
        Me.RemVoucherLabel3.Size = New System.Drawing.Size(373, 20)
        Me.RemVoucherLabel3.TabIndex = 1
        Me.RemVoucherLabel3.Text = "Label1"
        Me.RemVoucherLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RemVoucherNumberLabel3
        '
        Me.RemVoucherNumberLabel3.BackColor = System.Drawing.Color.SkyBlue
        Me.RemVoucherNumberLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReminderBindingSource, "RemVoucherNumber", True))
        Me.RemVoucherNumberLabel3.Location = New System.Drawing.Point(383, 504)
        Me.RemVoucherNumberLabel3.Name = "RemVoucherNumberLabel3"
        Me.RemVoucherNumberLabel3.Size = New System.Drawing.Size(373, 20)
        Me.RemVoucherNumberLabel3.TabIndex = 1
        Me.RemVoucherNumberLabel3.Text = "Label2"
        Me.RemVoucherNumberLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RemPartyLabel3
        '
        Me.RemPartyLabel3.BackColor = System.Drawing.Color.SkyBlue
        Me.RemPartyLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReminderBindingSource, "RemParty", True))
        Me.RemPartyLabel3.Location = New System.Drawing.Point(383, 529)
        Me.RemPartyLabel3.Name = "RemPartyLabel3"
        Me.RemPartyLabel3.Size = New System.Drawing.Size(373, 20)
        Me.RemPartyLabel3.TabIndex = 1
        Me.RemPartyLabel3.Text = "Label4"
        Me.RemPartyLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SkyBlue
        Me.Label5.Location = New System.Drawing.Point(383, 554)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(373, 20)
        Me.Label5.TabIndex = 902
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.SkyBlue
        Me.Label7.Location = New System.Drawing.Point(762, 499)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(264, 75)
        Me.Label7.TabIndex = 904
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FillByReminderBranchRemStatusToolStrip
        '
        Me.FillByReminderBranchRemStatusToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReminderBranchToolStripLabel2, Me.ReminderBranchToolStripTextBox2, Me.RemStatusToolStripLabel2, Me.RemStatusToolStripTextBox2, Me.FillByReminderBranchRemStatusToolStripButton})
        Me.FillByReminderBranchRemStatusToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByReminderBranchRemStatusToolStrip.Name = "FillByReminderBranchRemStatusToolStrip"
        Me.FillByReminderBranchRemStatusToolStrip.Size = New System.Drawing.Size(1132, 25)
        Me.FillByReminderBranchRemStatusToolStrip.TabIndex = 905
        Me.FillByReminderBranchRemStatusToolStrip.Text = "FillByReminderBranchRemStatusToolStrip"
        Me.FillByReminderBranchRemStatusToolStrip.Visible = False
        '
        'ReminderBranchToolStripLabel2
        '
        Me.ReminderBranchToolStripLabel2.Name = "ReminderBranchToolStripLabel2"
        Me.ReminderBranchToolStripLabel2.Size = New System.Drawing.Size(98, 22)
        Me.ReminderBranchToolStripLabel2.Text = "ReminderBranch:"
        '
        'ReminderBranchToolStripTextBox2
        '
        Me.ReminderBranchToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ReminderBranchToolStripTextBox2.Name = "ReminderBranchToolStripTextBox2"
        Me.ReminderBranchToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'RemStatusToolStripLabel2
        '
        Me.RemStatusToolStripLabel2.Name = "RemStatusToolStripLabel2"
        Me.RemStatusToolStripLabel2.Size = New System.Drawing.Size(66, 22)
        Me.RemStatusToolStripLabel2.Text = "RemStatus:"
        '
        'RemStatusToolStripTextBox2
        '
        Me.RemStatusToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RemStatusToolStripTextBox2.Name = "RemStatusToolStripTextBox2"
        Me.RemStatusToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        '
        'FillByReminderBranchRemStatusToolStripButton
        '
        Me.FillByReminderBranchRemStatusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByReminderBranchRemStatusToolStripButton.Name = "FillByReminderBranchRemStatusToolStripButton"
        Me.FillByReminderBranchRemStatusToolStripButton.Size = New System.Drawing.Size(183, 22)
        Me.FillByReminderBranchRemStatusToolStripButton.Text = "FillByReminderBranchRemStatus"
        '
        'FillByReminderBranchToolStrip
        '
        Me.FillByReminderBranchToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReminderBranchToolStripLabel3, Me.ReminderBranchToolStripTextBox3, Me.FillByReminderBranchToolStripButton})
        Me.FillByReminderBranchToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByReminderBranchToolStrip.Name = "FillByReminderBranchToolStrip"
        Me.FillByReminderBranchToolStrip.Size = New System.Drawing.Size(1132, 25)
        Me.FillByReminderBranchToolStrip.TabIndex = 906
        Me.FillByReminderBranchToolStrip.Text = "FillByReminderBranchToolStrip"
        Me.FillByReminderBranchToolStrip.Visible = False
        '
        'ReminderBranchToolStripLabel3
        '
        Me.ReminderBranchToolStripLabel3.Name = "ReminderBranchToolStripLabel3"
        Me.ReminderBranchToolStripLabel3.Size = New System.Drawing.Size(98, 22)
        Me.ReminderBranchToolStripLabel3.Text = "ReminderBranch:"
        '
        'ReminderBranchToolStripTextBox3
        '
        Me.ReminderBranchToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ReminderBranchToolStripTextBox3.Name = "ReminderBranchToolStripTextBox3"
        Me.ReminderBranchToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'FillByReminderBranchToolStripButton
        '
        Me.FillByReminderBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByReminderBranchToolStripButton.Name = "FillByReminderBranchToolStripButton"
        Me.FillByReminderBranchToolStripButton.Size = New System.Drawing.Size(127, 22)
        Me.FillByReminderBranchToolStripButton.Text = "FillByReminderBranch"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.DarkRed
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.DarkRed
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(12, 45)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(160, 24)
        Me.Button13.TabIndex = 907
        Me.Button13.Text = "Today"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'todaycount
        '
        Me.todaycount.BackColor = System.Drawing.Color.Brown
        Me.todaycount.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.todaycount.FlatAppearance.BorderSize = 0
        Me.todaycount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.todaycount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.todaycount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.todaycount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.todaycount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.todaycount.ForeColor = System.Drawing.Color.White
        Me.todaycount.Location = New System.Drawing.Point(12, 69)
        Me.todaycount.Name = "todaycount"
        Me.todaycount.Size = New System.Drawing.Size(118, 41)
        Me.todaycount.TabIndex = 908
        Me.todaycount.Text = "0"
        Me.todaycount.UseVisualStyleBackColor = False
        '
        'todaybtn
        '
        Me.todaybtn.BackColor = System.Drawing.Color.Brown
        Me.todaybtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.todaybtn.FlatAppearance.BorderSize = 0
        Me.todaybtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.todaybtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.todaybtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.todaybtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.todaybtn.ForeColor = System.Drawing.Color.White
        Me.todaybtn.Image = CType(resources.GetObject("todaybtn.Image"), System.Drawing.Image)
        Me.todaybtn.Location = New System.Drawing.Point(130, 69)
        Me.todaybtn.Name = "todaybtn"
        Me.todaybtn.Size = New System.Drawing.Size(42, 41)
        Me.todaybtn.TabIndex = 909
        Me.todaybtn.UseVisualStyleBackColor = False
        '
        'LedNameTextBox
        '
        Me.LedNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedName", True))
        Me.LedNameTextBox.Location = New System.Drawing.Point(1150, 64)
        Me.LedNameTextBox.Name = "LedNameTextBox"
        Me.LedNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedNameTextBox.TabIndex = 1
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedAddressTextBox
        '
        Me.LedAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedAddress", True))
        Me.LedAddressTextBox.Location = New System.Drawing.Point(1150, 90)
        Me.LedAddressTextBox.Multiline = True
        Me.LedAddressTextBox.Name = "LedAddressTextBox"
        Me.LedAddressTextBox.Size = New System.Drawing.Size(197, 87)
        Me.LedAddressTextBox.TabIndex = 3
        '
        'LedMobNoTextBox
        '
        Me.LedMobNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedMobNo", True))
        Me.LedMobNoTextBox.Location = New System.Drawing.Point(1200, 203)
        Me.LedMobNoTextBox.Name = "LedMobNoTextBox"
        Me.LedMobNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedMobNoTextBox.TabIndex = 1
        '
        'FillByEqlLedNameToolStrip
        '
        Me.FillByEqlLedNameToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedNameToolStripLabel, Me.LedNameToolStripTextBox, Me.FillByEqlLedNameToolStripButton})
        Me.FillByEqlLedNameToolStrip.Location = New System.Drawing.Point(0, 33)
        Me.FillByEqlLedNameToolStrip.Name = "FillByEqlLedNameToolStrip"
        Me.FillByEqlLedNameToolStrip.Size = New System.Drawing.Size(1394, 25)
        Me.FillByEqlLedNameToolStrip.TabIndex = 910
        Me.FillByEqlLedNameToolStrip.Text = "FillByEqlLedNameToolStrip"
        Me.FillByEqlLedNameToolStrip.Visible = False
        '
        'LedNameToolStripLabel
        '
        Me.LedNameToolStripLabel.Name = "LedNameToolStripLabel"
        Me.LedNameToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.LedNameToolStripLabel.Text = "LedName:"
        '
        'LedNameToolStripTextBox
        '
        Me.LedNameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedNameToolStripTextBox.Name = "LedNameToolStripTextBox"
        Me.LedNameToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByEqlLedNameToolStripButton
        '
        Me.FillByEqlLedNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByEqlLedNameToolStripButton.Name = "FillByEqlLedNameToolStripButton"
        Me.FillByEqlLedNameToolStripButton.Size = New System.Drawing.Size(106, 22)
        Me.FillByEqlLedNameToolStripButton.Text = "FillByEqlLedName"
        '
        'ReminderTableAdapter
        '
        Me.ReminderTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ProjectLabelsTBLTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Me.ReminderTableAdapter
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
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'Reminders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 587)
        Me.Controls.Add(Me.FillByEqlLedNameToolStrip)
        Me.Controls.Add(LedMobNoLabel)
        Me.Controls.Add(Me.LedMobNoTextBox)
        Me.Controls.Add(LedAddressLabel)
        Me.Controls.Add(Me.LedAddressTextBox)
        Me.Controls.Add(LedNameLabel)
        Me.Controls.Add(Me.LedNameTextBox)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.todaycount)
        Me.Controls.Add(Me.todaybtn)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.RemPartyLabel3)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.RemVoucherNumberLabel3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.RemVoucherLabel3)
        Me.Controls.Add(RemDescriptionLabel2)
        Me.Controls.Add(Me.RemDescriptionLabel3)
        Me.Controls.Add(Me.CndBtn)
        Me.Controls.Add(Me.EndDate)
        Me.Controls.Add(Me.StartDate)
        Me.Controls.Add(Me.SMSBtn)
        Me.Controls.Add(Me.refreshBtn)
        Me.Controls.Add(Me.DeleteBtn)
        Me.Controls.Add(Me.EditBtn)
        Me.Controls.Add(Me.NewBtn)
        Me.Controls.Add(Me.ReminderDataGridView)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CompletedCound)
        Me.Controls.Add(Me.finishedbtn)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.allcount)
        Me.Controls.Add(Me.allbtn)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.HoldCound)
        Me.Controls.Add(Me.holdbtn)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.UpcomingCount)
        Me.Controls.Add(Me.Upcoming10DaysBTN)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.PendingCound)
        Me.Controls.Add(Me.Pendingbtn)
        Me.Controls.Add(Me.SelectionLbl)
        Me.Controls.Add(Me.FillByReminderBranchToolStrip)
        Me.Controls.Add(Me.FillByReminderBranchRemStatusToolStrip)
        Me.Controls.Add(Me.ReminderBindingNavigator)
        Me.Controls.Add(Me.FillByDateRageReminderBranchRemStatusToolStrip)
        Me.Controls.Add(Me.FillBy2DateRangeReminderBranchRemStatusToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Reminders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reminders"
        CType(Me.ReminderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReminderBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReminderBindingNavigator.ResumeLayout(False)
        Me.ReminderBindingNavigator.PerformLayout()
        CType(Me.ReminderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByDateRageReminderBranchRemStatusToolStrip.ResumeLayout(False)
        Me.FillByDateRageReminderBranchRemStatusToolStrip.PerformLayout()
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.ResumeLayout(False)
        Me.FillBy2DateRangeReminderBranchRemStatusToolStrip.PerformLayout()
        Me.FillByReminderBranchRemStatusToolStrip.ResumeLayout(False)
        Me.FillByReminderBranchRemStatusToolStrip.PerformLayout()
        Me.FillByReminderBranchToolStrip.ResumeLayout(False)
        Me.FillByReminderBranchToolStrip.PerformLayout()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByEqlLedNameToolStrip.ResumeLayout(False)
        Me.FillByEqlLedNameToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CompletedCound As System.Windows.Forms.Button
    Friend WithEvents finishedbtn As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents allcount As System.Windows.Forms.Button
    Friend WithEvents allbtn As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents HoldCound As System.Windows.Forms.Button
    Friend WithEvents holdbtn As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents UpcomingCount As System.Windows.Forms.Button
    Friend WithEvents Upcoming10DaysBTN As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents PendingCound As System.Windows.Forms.Button
    Friend WithEvents Pendingbtn As System.Windows.Forms.Button
    Friend WithEvents SelectionLbl As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents ReminderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReminderTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ReminderTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ReminderBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ReminderBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReminderDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DeleteBtn As System.Windows.Forms.Button
    Friend WithEvents EditBtn As System.Windows.Forms.Button
    Friend WithEvents NewBtn As System.Windows.Forms.Button
    Friend WithEvents SMSBtn As System.Windows.Forms.Button
    Friend WithEvents refreshBtn As System.Windows.Forms.Button
    Friend WithEvents RemPartyLabel1 As System.Windows.Forms.Label
    Friend WithEvents RemVoucherNumberLabel1 As System.Windows.Forms.Label
    Friend WithEvents RemVoucherLabel1 As System.Windows.Forms.Label
    Friend WithEvents RemDescriptionLabel1 As System.Windows.Forms.Label
    Friend WithEvents FillByDateRageReminderBranchRemStatusToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents RemDateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RemDateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ReminderBranchToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ReminderBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents RemStatusToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RemStatusToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByDateRageReminderBranchRemStatusToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents FillBy2DateRangeReminderBranchRemStatusToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents RemDateToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RemDateToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents RemDate2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RemDate2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ReminderBranchToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ReminderBranchToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents RemStatusToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RemStatusToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillBy2DateRangeReminderBranchRemStatusToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CndBtn As System.Windows.Forms.Button
    Friend WithEvents RemDescriptionLabel3 As System.Windows.Forms.Label
    Friend WithEvents RemVoucherLabel3 As System.Windows.Forms.Label
    Friend WithEvents RemVoucherNumberLabel3 As System.Windows.Forms.Label
    Friend WithEvents RemPartyLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FillByReminderBranchRemStatusToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ReminderBranchToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ReminderBranchToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents RemStatusToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RemStatusToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByReminderBranchRemStatusToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByReminderBranchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ReminderBranchToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ReminderBranchToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByReminderBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents todaycount As System.Windows.Forms.Button
    Friend WithEvents todaybtn As System.Windows.Forms.Button
    Friend WithEvents LedgerHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LedMobNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FillByEqlLedNameToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LedNameToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LedNameToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByEqlLedNameToolStripButton As System.Windows.Forms.ToolStripButton
End Class
