<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NewStatus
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
        Me.StatusTxt = New System.Windows.Forms.TextBox()
        Me.SaveAndNew = New System.Windows.Forms.Button()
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
        Me.Button4.Location = New System.Drawing.Point(370, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 105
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
        Me.MoveLbl.Size = New System.Drawing.Size(455, 33)
        Me.MoveLbl.TabIndex = 99
        Me.MoveLbl.Text = "  New Status"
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
        Me.Caption1Btn.Text = "Status"
        Me.Caption1Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption1Btn.UseVisualStyleBackColor = False
        '
        'StatusTxt
        '
        Me.StatusTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StatusTxt.Location = New System.Drawing.Point(131, 52)
        Me.StatusTxt.Name = "StatusTxt"
        Me.StatusTxt.Size = New System.Drawing.Size(301, 22)
        Me.StatusTxt.TabIndex = 0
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
        Me.SaveAndNew.Location = New System.Drawing.Point(134, 90)
        Me.SaveAndNew.Name = "SaveAndNew"
        Me.SaveAndNew.Size = New System.Drawing.Size(186, 28)
        Me.SaveAndNew.TabIndex = 105
        Me.SaveAndNew.Text = "Save"
        Me.SaveAndNew.UseVisualStyleBackColor = False
        '
        'NewStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(455, 134)
        Me.Controls.Add(Me.SaveAndNew)
        Me.Controls.Add(Me.StatusTxt)
        Me.Controls.Add(Me.Caption1Btn)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Button4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "NewStatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewStatus"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Caption1Btn As Button
    Friend WithEvents StatusTxt As TextBox
    Friend WithEvents SaveAndNew As Button
End Class
