<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ViewAlternatives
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

        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Caption1Btn = New System.Windows.Forms.Button()
        Me.itemname = New System.Windows.Forms.TextBox()
        Me.Caption2Btn = New System.Windows.Forms.Button()
        Me.ittemcode = New System.Windows.Forms.TextBox()
        Me.AlternativesGrid = New System.Windows.Forms.DataGridView()
        Me.CloseBtn = New System.Windows.Forms.Button()
        CType(Me.AlternativesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(515, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 108
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(600, 33)
        Me.MoveLbl.TabIndex = 99
        Me.MoveLbl.Text = "  Alternative Items"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Caption1Btn
        '
        Me.Caption1Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption1Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption1Btn.FlatAppearance.BorderSize = 0
        Me.Caption1Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption1Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption1Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption1Btn.ForeColor = System.Drawing.Color.White
        Me.Caption1Btn.Location = New System.Drawing.Point(21, 52)
        Me.Caption1Btn.Name = "Caption1Btn"
        Me.Caption1Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption1Btn.TabIndex = 103
        Me.Caption1Btn.Text = "Item"
        Me.Caption1Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption1Btn.UseVisualStyleBackColor = False
        '
        'itemname
        '
        Me.itemname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.itemname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.itemname.Location = New System.Drawing.Point(131, 52)
        Me.itemname.Name = "itemname"
        Me.itemname.Size = New System.Drawing.Size(446, 22)
        Me.itemname.TabIndex = 0
        '
        'Caption2Btn
        '
        Me.Caption2Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption2Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption2Btn.FlatAppearance.BorderSize = 0
        Me.Caption2Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption2Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption2Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption2Btn.ForeColor = System.Drawing.Color.White
        Me.Caption2Btn.Location = New System.Drawing.Point(21, 82)
        Me.Caption2Btn.Name = "Caption2Btn"
        Me.Caption2Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption2Btn.TabIndex = 105
        Me.Caption2Btn.Text = "Item Code"
        Me.Caption2Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption2Btn.UseVisualStyleBackColor = False
        '
        'ittemcode
        '
        Me.ittemcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ittemcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ittemcode.Location = New System.Drawing.Point(131, 82)
        Me.ittemcode.Name = "ittemcode"
        Me.ittemcode.Size = New System.Drawing.Size(446, 22)
        Me.ittemcode.TabIndex = 1
        '
        'AlternativesGrid
        '
        Me.AlternativesGrid.AllowUserToAddRows = False
        Me.AlternativesGrid.AllowUserToDeleteRows = False
        Me.AlternativesGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.AlternativesGrid.BackgroundColor = System.Drawing.Color.Silver
        Me.AlternativesGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AlternativesGrid.Location = New System.Drawing.Point(21, 112)
        Me.AlternativesGrid.Name = "AlternativesGrid"
        Me.AlternativesGrid.ReadOnly = True
        Me.AlternativesGrid.RowHeadersVisible = False
        Me.AlternativesGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AlternativesGrid.Size = New System.Drawing.Size(558, 260)
        Me.AlternativesGrid.TabIndex = 2
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.Color.Teal
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.ForeColor = System.Drawing.Color.White
        Me.CloseBtn.Location = New System.Drawing.Point(207, 388)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(186, 28)
        Me.CloseBtn.TabIndex = 108
        Me.CloseBtn.Text = "Close"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'ViewAlternatives
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(600, 432)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.AlternativesGrid)
        Me.Controls.Add(Me.ittemcode)
        Me.Controls.Add(Me.Caption2Btn)
        Me.Controls.Add(Me.itemname)
        Me.Controls.Add(Me.Caption1Btn)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Button4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "ViewAlternatives"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ViewAlternatives"
        CType(Me.AlternativesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Caption1Btn As Button
    Friend WithEvents itemname As TextBox
    Friend WithEvents Caption2Btn As Button
    Friend WithEvents ittemcode As TextBox
    Friend WithEvents AlternativesGrid As DataGridView
    Friend WithEvents CloseBtn As Button
End Class
