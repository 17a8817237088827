<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EditStatus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditStatus))
        Me.Button9 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.SaveAndNew = New System.Windows.Forms.Button()
        Me.StatusTxt = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.masterstatus = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(260, -1)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(79, 33)
        Me.Button9.TabIndex = 420
        Me.Button9.Text = "X"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(337, 33)
        Me.MoveLbl.TabIndex = 421
        Me.MoveLbl.Text = "  Edit Status"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(470, 217)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(337, 152)
        Me.ShapeContainer1.TabIndex = 422
        Me.ShapeContainer1.TabStop = False
        '
        'SaveAndNew
        '
        Me.SaveAndNew.BackColor = System.Drawing.Color.Teal
        Me.SaveAndNew.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveAndNew.FlatAppearance.BorderSize = 0
        Me.SaveAndNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveAndNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveAndNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveAndNew.ForeColor = System.Drawing.Color.White
        Me.SaveAndNew.Location = New System.Drawing.Point(197, 109)
        Me.SaveAndNew.Name = "SaveAndNew"
        Me.SaveAndNew.Size = New System.Drawing.Size(128, 28)
        Me.SaveAndNew.TabIndex = 424
        Me.SaveAndNew.Text = "Update"
        Me.SaveAndNew.UseVisualStyleBackColor = False
        '
        'StatusTxt
        '
        Me.StatusTxt.Location = New System.Drawing.Point(117, 65)
        Me.StatusTxt.Name = "StatusTxt"
        Me.StatusTxt.Size = New System.Drawing.Size(168, 20)
        Me.StatusTxt.TabIndex = 0
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(52, 65)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(65, 20)
        Me.Button5.TabIndex = 425
        Me.Button5.Text = "Status"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'masterstatus
        '
        Me.masterstatus.Enabled = False
        Me.masterstatus.Location = New System.Drawing.Point(22, 163)
        Me.masterstatus.Name = "masterstatus"
        Me.masterstatus.Size = New System.Drawing.Size(130, 20)
        Me.masterstatus.TabIndex = 427
        '
        'EditStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(337, 152)
        Me.Controls.Add(Me.masterstatus)
        Me.Controls.Add(Me.StatusTxt)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.SaveAndNew)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EditStatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewStatus"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button9 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents SaveAndNew As Button
    Friend WithEvents StatusTxt As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents masterstatus As TextBox
End Class
