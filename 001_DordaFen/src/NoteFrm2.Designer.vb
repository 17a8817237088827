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
        Me.SaveAndNew = New System.Windows.Forms.Button()
        Me.ItemNameTxt = New System.Windows.Forms.TextBox()
        Me.KeyBoardPanel = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(883, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(114, 51)
        Me.Button4.TabIndex = 413
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(997, 51)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Notes"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NotesTxt
        '
        Me.NotesTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTxt.Location = New System.Drawing.Point(10, 72)
        Me.NotesTxt.Name = "NotesTxt"
        Me.NotesTxt.Size = New System.Drawing.Size(841, 44)
        Me.NotesTxt.TabIndex = 0
        '
        'SaveAndNew
        '
        Me.SaveAndNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.SaveAndNew.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveAndNew.FlatAppearance.BorderSize = 0
        Me.SaveAndNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.SaveAndNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.SaveAndNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveAndNew.ForeColor = System.Drawing.Color.White
        Me.SaveAndNew.Location = New System.Drawing.Point(847, 72)
        Me.SaveAndNew.Name = "SaveAndNew"
        Me.SaveAndNew.Size = New System.Drawing.Size(141, 44)
        Me.SaveAndNew.TabIndex = 417
        Me.SaveAndNew.Text = "Ok"
        Me.SaveAndNew.UseVisualStyleBackColor = False
        '
        'ItemNameTxt
        '
        Me.ItemNameTxt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ItemNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNameTxt.Location = New System.Drawing.Point(1230, 555)
        Me.ItemNameTxt.Multiline = True
        Me.ItemNameTxt.Name = "ItemNameTxt"
        Me.ItemNameTxt.Size = New System.Drawing.Size(66, 82)
        Me.ItemNameTxt.TabIndex = 22420
        '
        'KeyBoardPanel
        '
        Me.KeyBoardPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KeyBoardPanel.Location = New System.Drawing.Point(0, 134)
        Me.KeyBoardPanel.Name = "KeyBoardPanel"
        Me.KeyBoardPanel.Size = New System.Drawing.Size(997, 376)
        Me.KeyBoardPanel.TabIndex = 22421
        '
        'NoteFrm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Thistle
        Me.ClientSize = New System.Drawing.Size(997, 510)
        Me.Controls.Add(Me.KeyBoardPanel)
        Me.Controls.Add(Me.ItemNameTxt)
        Me.Controls.Add(Me.SaveAndNew)
        Me.Controls.Add(Me.NotesTxt)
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
    Friend WithEvents SaveAndNew As Button
    Friend WithEvents ItemNameTxt As TextBox
    Friend WithEvents KeyBoardPanel As Panel
End Class
