Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FTP_MainFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FTP_MainFrm))
        Me.FtpTreeView = New System.Windows.Forms.TreeView()
        Me.BtnUpload = New System.Windows.Forms.Button()
        Me.DowloadLinkTxt = New System.Windows.Forms.TextBox()
        Me.BtnNewFolder = New System.Windows.Forms.Button()
        Me.FullLinkTxt = New System.Windows.Forms.TextBox()
        Me.DownloadBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.SelectBtn = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.SuspendLayout()
        '
        'FtpTreeView
        '
        Me.FtpTreeView.BackColor = System.Drawing.SystemColors.Control
        Me.FtpTreeView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FtpTreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FtpTreeView.Location = New System.Drawing.Point(15, 52)
        Me.FtpTreeView.Name = "FtpTreeView"
        Me.FtpTreeView.Size = New System.Drawing.Size(549, 374)
        Me.FtpTreeView.TabIndex = 14
        '
        'BtnUpload
        '
        Me.BtnUpload.BackColor = System.Drawing.Color.Teal
        Me.BtnUpload.FlatAppearance.BorderSize = 0
        Me.BtnUpload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUpload.ForeColor = System.Drawing.Color.White
        Me.BtnUpload.Location = New System.Drawing.Point(258, 470)
        Me.BtnUpload.Name = "BtnUpload"
        Me.BtnUpload.Size = New System.Drawing.Size(111, 28)
        Me.BtnUpload.TabIndex = 15
        Me.BtnUpload.Text = "Upload File"
        Me.BtnUpload.UseVisualStyleBackColor = False
        '
        'DowloadLinkTxt
        '
        Me.DowloadLinkTxt.BackColor = System.Drawing.SystemColors.Control
        Me.DowloadLinkTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DowloadLinkTxt.Location = New System.Drawing.Point(15, 444)
        Me.DowloadLinkTxt.Name = "DowloadLinkTxt"
        Me.DowloadLinkTxt.Size = New System.Drawing.Size(549, 13)
        Me.DowloadLinkTxt.TabIndex = 16
        '
        'BtnNewFolder
        '
        Me.BtnNewFolder.BackColor = System.Drawing.Color.Teal
        Me.BtnNewFolder.FlatAppearance.BorderSize = 0
        Me.BtnNewFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNewFolder.ForeColor = System.Drawing.Color.White
        Me.BtnNewFolder.Location = New System.Drawing.Point(96, 470)
        Me.BtnNewFolder.Name = "BtnNewFolder"
        Me.BtnNewFolder.Size = New System.Drawing.Size(75, 28)
        Me.BtnNewFolder.TabIndex = 17
        Me.BtnNewFolder.Text = "NewFolder"
        Me.BtnNewFolder.UseVisualStyleBackColor = False
        '
        'FullLinkTxt
        '
        Me.FullLinkTxt.Location = New System.Drawing.Point(920, 314)
        Me.FullLinkTxt.Name = "FullLinkTxt"
        Me.FullLinkTxt.Size = New System.Drawing.Size(352, 20)
        Me.FullLinkTxt.TabIndex = 18
        '
        'DownloadBtn
        '
        Me.DownloadBtn.BackColor = System.Drawing.Color.Teal
        Me.DownloadBtn.FlatAppearance.BorderSize = 0
        Me.DownloadBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DownloadBtn.ForeColor = System.Drawing.Color.White
        Me.DownloadBtn.Location = New System.Drawing.Point(177, 470)
        Me.DownloadBtn.Name = "DownloadBtn"
        Me.DownloadBtn.Size = New System.Drawing.Size(75, 28)
        Me.DownloadBtn.TabIndex = 19
        Me.DownloadBtn.Text = "Download"
        Me.DownloadBtn.UseVisualStyleBackColor = False
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.Teal
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Location = New System.Drawing.Point(15, 470)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(75, 28)
        Me.DeleteBtn.TabIndex = 20
        Me.DeleteBtn.Text = "Delete"
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'SelectBtn
        '
        Me.SelectBtn.BackColor = System.Drawing.Color.Teal
        Me.SelectBtn.FlatAppearance.BorderSize = 0
        Me.SelectBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectBtn.ForeColor = System.Drawing.Color.White
        Me.SelectBtn.Location = New System.Drawing.Point(375, 470)
        Me.SelectBtn.Name = "SelectBtn"
        Me.SelectBtn.Size = New System.Drawing.Size(189, 28)
        Me.SelectBtn.TabIndex = 21
        Me.SelectBtn.Text = "Select"
        Me.SelectBtn.UseVisualStyleBackColor = False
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
        Me.Button4.Location = New System.Drawing.Point(502, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 33)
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
        Me.MoveLbl.Size = New System.Drawing.Size(581, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  FTP Manager"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1058, 228)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(581, 515)
        Me.ShapeContainer1.TabIndex = 415
        Me.ShapeContainer1.TabStop = False
        '
        'FTP_MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 515)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.SelectBtn)
        Me.Controls.Add(Me.DeleteBtn)
        Me.Controls.Add(Me.DownloadBtn)
        Me.Controls.Add(Me.FullLinkTxt)
        Me.Controls.Add(Me.BtnNewFolder)
        Me.Controls.Add(Me.DowloadLinkTxt)
        Me.Controls.Add(Me.BtnUpload)
        Me.Controls.Add(Me.FtpTreeView)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FTP_MainFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FTP_MainFrm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FtpTreeView As TreeView
    Friend WithEvents BtnUpload As Button
    Friend WithEvents DowloadLinkTxt As TextBox
    Friend WithEvents BtnNewFolder As Button
    Friend WithEvents FullLinkTxt As TextBox
    Friend WithEvents DownloadBtn As Button
    Friend WithEvents DeleteBtn As Button
    Friend WithEvents SelectBtn As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
End Class
End Namespace
