<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PictureFrm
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
        Me.ItemImagePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me.ItemImagePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ItemImagePictureBox1
        '
        Me.ItemImagePictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemImagePictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemImagePictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.ItemImagePictureBox1.Name = "ItemImagePictureBox1"
        Me.ItemImagePictureBox1.Size = New System.Drawing.Size(968, 570)
        Me.ItemImagePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ItemImagePictureBox1.TabIndex = 378
        Me.ItemImagePictureBox1.TabStop = False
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
        Me.Button4.Location = New System.Drawing.Point(878, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 48)
        Me.Button4.TabIndex = 379
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 570)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ItemImagePictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "PictureFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PictureFrm"
        CType(Me.ItemImagePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ItemImagePictureBox1 As PictureBox
    Friend WithEvents Button4 As Button
End Class
