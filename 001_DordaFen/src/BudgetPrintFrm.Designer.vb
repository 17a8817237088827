<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BudgetPrintFrm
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
        Me.BudNameTxt = New System.Windows.Forms.TextBox()
        Me.HeadingLbl = New System.Windows.Forms.Label()
        Me.BudgetGrid = New System.Windows.Forms.DataGridView()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        CType(Me.BudgetGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BudNameTxt
        '
        Me.BudNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BudNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BudNameTxt.Location = New System.Drawing.Point(12, 12)
        Me.BudNameTxt.Name = "BudNameTxt"
        Me.BudNameTxt.ReadOnly = True
        Me.BudNameTxt.Size = New System.Drawing.Size(400, 26)
        Me.BudNameTxt.TabIndex = 0
        '
        'HeadingLbl
        '
        Me.HeadingLbl.Location = New System.Drawing.Point(12, 44)
        Me.HeadingLbl.Name = "HeadingLbl"
        Me.HeadingLbl.Size = New System.Drawing.Size(660, 20)
        Me.HeadingLbl.TabIndex = 1
        '
        'BudgetGrid
        '
        Me.BudgetGrid.AllowUserToAddRows = False
        Me.BudgetGrid.AllowUserToDeleteRows = False
        Me.BudgetGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BudgetGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.BudgetGrid.BackgroundColor = System.Drawing.Color.White
        Me.BudgetGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BudgetGrid.Location = New System.Drawing.Point(12, 70)
        Me.BudgetGrid.Name = "BudgetGrid"
        Me.BudgetGrid.ReadOnly = True
        Me.BudgetGrid.RowHeadersVisible = False
        Me.BudgetGrid.Size = New System.Drawing.Size(660, 330)
        Me.BudgetGrid.TabIndex = 2
        '
        'PrintBtn
        '
        Me.PrintBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintBtn.BackColor = System.Drawing.Color.Teal
        Me.PrintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintBtn.ForeColor = System.Drawing.Color.White
        Me.PrintBtn.Location = New System.Drawing.Point(446, 410)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(110, 29)
        Me.PrintBtn.TabIndex = 3
        Me.PrintBtn.Text = "Print"
        Me.PrintBtn.UseVisualStyleBackColor = False
        '
        'CloseBtn
        '
        Me.CloseBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseBtn.BackColor = System.Drawing.Color.Teal
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.ForeColor = System.Drawing.Color.White
        Me.CloseBtn.Location = New System.Drawing.Point(562, 410)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(110, 29)
        Me.CloseBtn.TabIndex = 4
        Me.CloseBtn.Text = "Close"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(800, 600)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'BudgetPrintFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 451)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.PrintBtn)
        Me.Controls.Add(Me.BudgetGrid)
        Me.Controls.Add(Me.HeadingLbl)
        Me.Controls.Add(Me.BudNameTxt)
        Me.Name = "BudgetPrintFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Budget Print"
        CType(Me.BudgetGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BudNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents HeadingLbl As System.Windows.Forms.Label
    Friend WithEvents BudgetGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PrintBtn As System.Windows.Forms.Button
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
End Class
