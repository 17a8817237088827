<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProjectUpdate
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
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ProjectNo = New System.Windows.Forms.TextBox()
        Me.NewValue = New System.Windows.Forms.TextBox()
        Me.updtittle = New System.Windows.Forms.Button()
        Me.UpdateBtn = New System.Windows.Forms.Button()
        Me.ProjectStatusComboBox = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(327, 33)
        Me.MoveLbl.TabIndex = 22382
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(242, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 22383
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(685, 387)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(327, 141)
        Me.ShapeContainer1.TabIndex = 22384
        Me.ShapeContainer1.TabStop = False
        '
        'ProjectNo
        '
        Me.ProjectNo.Location = New System.Drawing.Point(446, 121)
        Me.ProjectNo.Name = "ProjectNo"
        Me.ProjectNo.Size = New System.Drawing.Size(183, 20)
        Me.ProjectNo.TabIndex = 22385
        '
        'NewValue
        '
        Me.NewValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewValue.Location = New System.Drawing.Point(120, 53)
        Me.NewValue.Name = "NewValue"
        Me.NewValue.Size = New System.Drawing.Size(183, 26)
        Me.NewValue.TabIndex = 22388
        '
        'updtittle
        '
        Me.updtittle.BackColor = System.Drawing.Color.Teal
        Me.updtittle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.updtittle.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.updtittle.FlatAppearance.BorderSize = 0
        Me.updtittle.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.updtittle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.updtittle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.updtittle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.updtittle.ForeColor = System.Drawing.Color.White
        Me.updtittle.Location = New System.Drawing.Point(18, 53)
        Me.updtittle.Name = "updtittle"
        Me.updtittle.Size = New System.Drawing.Size(102, 26)
        Me.updtittle.TabIndex = 22389
        Me.updtittle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.updtittle.UseVisualStyleBackColor = False
        '
        'UpdateBtn
        '
        Me.UpdateBtn.BackColor = System.Drawing.Color.Teal
        Me.UpdateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.UpdateBtn.FlatAppearance.BorderSize = 0
        Me.UpdateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.UpdateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.UpdateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateBtn.ForeColor = System.Drawing.Color.White
        Me.UpdateBtn.Location = New System.Drawing.Point(195, 97)
        Me.UpdateBtn.Name = "UpdateBtn"
        Me.UpdateBtn.Size = New System.Drawing.Size(108, 25)
        Me.UpdateBtn.TabIndex = 22390
        Me.UpdateBtn.Text = "Update"
        Me.UpdateBtn.UseVisualStyleBackColor = False
        '
        'ProjectStatusComboBox
        '
        Me.ProjectStatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProjectStatusComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProjectStatusComboBox.FormattingEnabled = True
        Me.ProjectStatusComboBox.Items.AddRange(New Object() {"In Progress", "Pending", "Completed", "Delivered", "On Hold", "Returned"})
        Me.ProjectStatusComboBox.Location = New System.Drawing.Point(120, 53)
        Me.ProjectStatusComboBox.Name = "ProjectStatusComboBox"
        Me.ProjectStatusComboBox.Size = New System.Drawing.Size(183, 26)
        Me.ProjectStatusComboBox.TabIndex = 22391
        '
        'ProjectUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 141)
        Me.Controls.Add(Me.ProjectStatusComboBox)
        Me.Controls.Add(Me.UpdateBtn)
        Me.Controls.Add(Me.updtittle)
        Me.Controls.Add(Me.NewValue)
        Me.Controls.Add(Me.ProjectNo)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ProjectUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProjectUpdate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents ProjectNo As TextBox
    Friend WithEvents NewValue As TextBox
    Friend WithEvents updtittle As Button
    Friend WithEvents UpdateBtn As Button
    Friend WithEvents ProjectStatusComboBox As ComboBox
End Class
