<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CessUpdate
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
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.cessupdalltxt = New System.Windows.Forms.TextBox()
        Me.ceccupdallbtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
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
        Me.Button4.Location = New System.Drawing.Point(233, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 33)
        Me.Button4.TabIndex = 431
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
        Me.MoveLbl.Size = New System.Drawing.Size(321, 33)
        Me.MoveLbl.TabIndex = 432
        Me.MoveLbl.Text = "  Cess Update"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(631, 167)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 72)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(321, 121)
        Me.ShapeContainer1.TabIndex = 443
        Me.ShapeContainer1.TabStop = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(18, 47)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(89, 21)
        Me.Button23.TabIndex = 445
        Me.Button23.Text = "CESS %"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        'cessupdalltxt
        '
        Me.cessupdalltxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cessupdalltxt.Location = New System.Drawing.Point(107, 47)
        Me.cessupdalltxt.Name = "cessupdalltxt"
        Me.cessupdalltxt.Size = New System.Drawing.Size(189, 21)
        Me.cessupdalltxt.TabIndex = 444
        '
        'ceccupdallbtn
        '
        Me.ceccupdallbtn.BackColor = System.Drawing.Color.Teal
        Me.ceccupdallbtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ceccupdallbtn.FlatAppearance.BorderSize = 0
        Me.ceccupdallbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ceccupdallbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ceccupdallbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ceccupdallbtn.ForeColor = System.Drawing.Color.White
        Me.ceccupdallbtn.Location = New System.Drawing.Point(50, 77)
        Me.ceccupdallbtn.Name = "ceccupdallbtn"
        Me.ceccupdallbtn.Size = New System.Drawing.Size(210, 24)
        Me.ceccupdallbtn.TabIndex = 446
        Me.ceccupdallbtn.Text = "Update Cess % For All Tax Classes"
        Me.ceccupdallbtn.UseVisualStyleBackColor = False
        '
        'CessUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(321, 121)
        Me.Controls.Add(Me.ceccupdallbtn)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.cessupdalltxt)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CessUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CessUpdate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Button23 As Button
    Friend WithEvents cessupdalltxt As TextBox
    Friend WithEvents ceccupdallbtn As Button
End Class
