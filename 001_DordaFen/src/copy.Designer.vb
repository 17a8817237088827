<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class copy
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
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.GeneratedATLBL = New System.Windows.Forms.Label()
        Me.DateBTWLBL = New System.Windows.Forms.Label()
        Me.TittleLable = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ShoprintBtn = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.MSTmpCombo = New System.Windows.Forms.ComboBox()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel9.Controls.Add(Me.Button41)
        Me.Panel9.Controls.Add(Me.GeneratedATLBL)
        Me.Panel9.Controls.Add(Me.DateBTWLBL)
        Me.Panel9.Controls.Add(Me.TittleLable)
        Me.Panel9.Controls.Add(Me.LinkLabel1)
        Me.Panel9.Controls.Add(Me.ShoprintBtn)
        Me.Panel9.Controls.Add(Me.Button40)
        Me.Panel9.Controls.Add(Me.MSTmpCombo)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1229, 38)
        Me.Panel9.TabIndex = 6
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.White
        Me.Button41.Location = New System.Drawing.Point(901, 9)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(69, 21)
        Me.Button41.TabIndex = 391
        Me.Button41.Text = "Grid View"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'GeneratedATLBL
        '
        Me.GeneratedATLBL.AutoSize = True
        Me.GeneratedATLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneratedATLBL.Location = New System.Drawing.Point(234, 20)
        Me.GeneratedATLBL.Name = "GeneratedATLBL"
        Me.GeneratedATLBL.Size = New System.Drawing.Size(70, 13)
        Me.GeneratedATLBL.TabIndex = 390
        Me.GeneratedATLBL.Text = "Generated At"
        '
        'DateBTWLBL
        '
        Me.DateBTWLBL.AutoSize = True
        Me.DateBTWLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateBTWLBL.Location = New System.Drawing.Point(3, 20)
        Me.DateBTWLBL.Name = "DateBTWLBL"
        Me.DateBTWLBL.Size = New System.Drawing.Size(75, 13)
        Me.DateBTWLBL.TabIndex = 389
        Me.DateBTWLBL.Text = "Date Between"
        '
        'TittleLable
        '
        Me.TittleLable.AutoSize = True
        Me.TittleLable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleLable.Location = New System.Drawing.Point(3, 4)
        Me.TittleLable.Name = "TittleLable"
        Me.TittleLable.Size = New System.Drawing.Size(36, 13)
        Me.TittleLable.TabIndex = 388
        Me.TittleLable.Text = "Tittle"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(769, 12)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(45, 13)
        Me.LinkLabel1.TabIndex = 387
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Settings"
        '
        'ShoprintBtn
        '
        Me.ShoprintBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShoprintBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ShoprintBtn.FlatAppearance.BorderSize = 0
        Me.ShoprintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ShoprintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ShoprintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShoprintBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShoprintBtn.ForeColor = System.Drawing.Color.White
        Me.ShoprintBtn.Location = New System.Drawing.Point(830, 9)
        Me.ShoprintBtn.Name = "ShoprintBtn"
        Me.ShoprintBtn.Size = New System.Drawing.Size(69, 21)
        Me.ShoprintBtn.TabIndex = 386
        Me.ShoprintBtn.Text = "Print View"
        Me.ShoprintBtn.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button40.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.Location = New System.Drawing.Point(516, 9)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(67, 21)
        Me.Button40.TabIndex = 384
        Me.Button40.Text = "Template"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.UseVisualStyleBackColor = False
        '
        'MSTmpCombo
        '
        Me.MSTmpCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MSTmpCombo.FormattingEnabled = True
        Me.MSTmpCombo.Location = New System.Drawing.Point(583, 9)
        Me.MSTmpCombo.Name = "MSTmpCombo"
        Me.MSTmpCombo.Size = New System.Drawing.Size(247, 21)
        Me.MSTmpCombo.TabIndex = 383
        '
        'copy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1229, 468)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "copy"
        Me.Text = "copy"
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel9 As Panel
    Friend WithEvents Button41 As Button
    Friend WithEvents GeneratedATLBL As Label
    Friend WithEvents DateBTWLBL As Label
    Friend WithEvents TittleLable As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents ShoprintBtn As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents MSTmpCombo As ComboBox
End Class
