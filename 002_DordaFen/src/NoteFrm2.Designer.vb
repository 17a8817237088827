Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NoteFrm2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NoteFrm2))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.NotesTxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SaveAndNew = New System.Windows.Forms.Button()
        Me.RefKbd = New System.Windows.Forms.Button()
        Me.ItemNameTxt = New System.Windows.Forms.TextBox()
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
        Me.Button4.Location = New System.Drawing.Point(348, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(114, 51)
        Me.Button4.TabIndex = 413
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
        Me.MoveLbl.Size = New System.Drawing.Size(456, 51)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Notes"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NotesTxt
        '
        Me.NotesTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTxt.Location = New System.Drawing.Point(19, 79)
        Me.NotesTxt.Name = "NotesTxt"
        Me.NotesTxt.Size = New System.Drawing.Size(354, 29)
        Me.NotesTxt.TabIndex = 415
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 416
        Me.Label1.Text = "Notes"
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
        Me.SaveAndNew.Location = New System.Drawing.Point(282, 138)
        Me.SaveAndNew.Name = "SaveAndNew"
        Me.SaveAndNew.Size = New System.Drawing.Size(153, 44)
        Me.SaveAndNew.TabIndex = 417
        Me.SaveAndNew.Text = "Ok"
        Me.SaveAndNew.UseVisualStyleBackColor = False
        '
        'RefKbd
        '
        Me.RefKbd.BackColor = System.Drawing.Color.Teal
        Me.RefKbd.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.RefKbd.FlatAppearance.BorderSize = 0
        Me.RefKbd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.RefKbd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.RefKbd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefKbd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RefKbd.ForeColor = System.Drawing.Color.White
        Me.RefKbd.Image = CType(resources.GetObject("RefKbd.Image"), System.Drawing.Image)
        Me.RefKbd.Location = New System.Drawing.Point(369, 79)
        Me.RefKbd.Name = "RefKbd"
        Me.RefKbd.Size = New System.Drawing.Size(66, 29)
        Me.RefKbd.TabIndex = 22419
        Me.RefKbd.UseVisualStyleBackColor = False
        '
        'ItemNameTxt
        '
        Me.ItemNameTxt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ItemNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameTxt.Location = New System.Drawing.Point(637, 99)
        Me.ItemNameTxt.Multiline = True
        Me.ItemNameTxt.Name = "ItemNameTxt"
        Me.ItemNameTxt.Size = New System.Drawing.Size(324, 82)
        Me.ItemNameTxt.TabIndex = 22420
        '
        'NoteFrm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(456, 204)
        Me.Controls.Add(Me.ItemNameTxt)
        Me.Controls.Add(Me.RefKbd)
        Me.Controls.Add(Me.SaveAndNew)
        Me.Controls.Add(Me.NotesTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NoteFrm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NoteFrm2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents NotesTxt As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents SaveAndNew As Button
    Friend WithEvents RefKbd As Button
    Friend WithEvents ItemNameTxt As TextBox
End Class
End Namespace
