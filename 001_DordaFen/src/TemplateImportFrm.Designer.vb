<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TemplateImportFrm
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
        Me.linkhead = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FileTxt = New System.Windows.Forms.TextBox()
        Me.BrowseBtn = New System.Windows.Forms.Button()
        Me.ImportBtn = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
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
        Me.Button4.Location = New System.Drawing.Point(420, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 5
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
        Me.MoveLbl.Size = New System.Drawing.Size(505, 33)
        Me.MoveLbl.TabIndex = 4
        Me.MoveLbl.Text = "  Import Templates"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'linkhead
        '
        Me.linkhead.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkhead.ForeColor = System.Drawing.Color.Teal
        Me.linkhead.Location = New System.Drawing.Point(21, 44)
        Me.linkhead.Name = "linkhead"
        Me.linkhead.Size = New System.Drawing.Size(463, 22)
        Me.linkhead.TabIndex = 6
        Me.linkhead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(21, 76)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 22)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "File"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'FileTxt
        '
        Me.FileTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.FileTxt.Location = New System.Drawing.Point(101, 76)
        Me.FileTxt.Name = "FileTxt"
        Me.FileTxt.ReadOnly = True
        Me.FileTxt.Size = New System.Drawing.Size(343, 22)
        Me.FileTxt.TabIndex = 0
        '
        'BrowseBtn
        '
        Me.BrowseBtn.BackColor = System.Drawing.Color.Teal
        Me.BrowseBtn.FlatAppearance.BorderSize = 0
        Me.BrowseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.BrowseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BrowseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseBtn.ForeColor = System.Drawing.Color.White
        Me.BrowseBtn.Location = New System.Drawing.Point(446, 76)
        Me.BrowseBtn.Name = "BrowseBtn"
        Me.BrowseBtn.Size = New System.Drawing.Size(38, 22)
        Me.BrowseBtn.TabIndex = 1
        Me.BrowseBtn.Text = "..."
        Me.BrowseBtn.UseVisualStyleBackColor = False
        '
        'ImportBtn
        '
        Me.ImportBtn.BackColor = System.Drawing.Color.Teal
        Me.ImportBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ImportBtn.FlatAppearance.BorderSize = 0
        Me.ImportBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ImportBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ImportBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportBtn.ForeColor = System.Drawing.Color.White
        Me.ImportBtn.Location = New System.Drawing.Point(160, 116)
        Me.ImportBtn.Name = "ImportBtn"
        Me.ImportBtn.Size = New System.Drawing.Size(186, 28)
        Me.ImportBtn.TabIndex = 2
        Me.ImportBtn.Text = "Import"
        Me.ImportBtn.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Report Templates (*.rdlc;*.rdl)|*.rdlc;*.rdl"
        Me.OpenFileDialog1.Multiselect = True
        Me.OpenFileDialog1.Title = "Import Templates"
        '
        'TemplateImportFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(505, 160)
        Me.Controls.Add(Me.ImportBtn)
        Me.Controls.Add(Me.BrowseBtn)
        Me.Controls.Add(Me.FileTxt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.linkhead)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TemplateImportFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TemplateImportFrm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents linkhead As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents FileTxt As TextBox
    Friend WithEvents BrowseBtn As Button
    Friend WithEvents ImportBtn As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
