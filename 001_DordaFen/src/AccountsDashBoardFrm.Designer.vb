<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountsDashBoardFrm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AsOnDate = New System.Windows.Forms.DateTimePicker()
        Me.RefreshBtn = New System.Windows.Forms.Button()
        Me.TypeGrid = New System.Windows.Forms.DataGridView()
        Me.LedgerGrid = New System.Windows.Forms.DataGridView()
        CType(Me.TypeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "As On"
        '
        'AsOnDate
        '
        Me.AsOnDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AsOnDate.Location = New System.Drawing.Point(58, 12)
        Me.AsOnDate.Name = "AsOnDate"
        Me.AsOnDate.Size = New System.Drawing.Size(120, 20)
        Me.AsOnDate.TabIndex = 1
        '
        'RefreshBtn
        '
        Me.RefreshBtn.BackColor = System.Drawing.Color.Teal
        Me.RefreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefreshBtn.ForeColor = System.Drawing.Color.White
        Me.RefreshBtn.Location = New System.Drawing.Point(190, 8)
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Size = New System.Drawing.Size(110, 28)
        Me.RefreshBtn.TabIndex = 2
        Me.RefreshBtn.Text = "Refresh"
        Me.RefreshBtn.UseVisualStyleBackColor = False
        '
        'TypeGrid
        '
        Me.TypeGrid.AllowUserToAddRows = False
        Me.TypeGrid.AllowUserToDeleteRows = False
        Me.TypeGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TypeGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TypeGrid.BackgroundColor = System.Drawing.Color.White
        Me.TypeGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TypeGrid.Location = New System.Drawing.Point(12, 44)
        Me.TypeGrid.MultiSelect = False
        Me.TypeGrid.Name = "TypeGrid"
        Me.TypeGrid.ReadOnly = True
        Me.TypeGrid.RowHeadersVisible = False
        Me.TypeGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TypeGrid.Size = New System.Drawing.Size(420, 440)
        Me.TypeGrid.TabIndex = 3
        '
        'LedgerGrid
        '
        Me.LedgerGrid.AllowUserToAddRows = False
        Me.LedgerGrid.AllowUserToDeleteRows = False
        Me.LedgerGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LedgerGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.LedgerGrid.BackgroundColor = System.Drawing.Color.White
        Me.LedgerGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerGrid.Location = New System.Drawing.Point(440, 44)
        Me.LedgerGrid.Name = "LedgerGrid"
        Me.LedgerGrid.ReadOnly = True
        Me.LedgerGrid.RowHeadersVisible = False
        Me.LedgerGrid.Size = New System.Drawing.Size(480, 440)
        Me.LedgerGrid.TabIndex = 4
        '
        'AccountsDashBoardFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(932, 496)
        Me.Controls.Add(Me.LedgerGrid)
        Me.Controls.Add(Me.TypeGrid)
        Me.Controls.Add(Me.RefreshBtn)
        Me.Controls.Add(Me.AsOnDate)
        Me.Controls.Add(Me.Label1)
        Me.Name = "AccountsDashBoardFrm"
        Me.Text = "Financial Status"
        CType(Me.TypeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AsOnDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents RefreshBtn As System.Windows.Forms.Button
    Friend WithEvents TypeGrid As System.Windows.Forms.DataGridView
    Friend WithEvents LedgerGrid As System.Windows.Forms.DataGridView
End Class
