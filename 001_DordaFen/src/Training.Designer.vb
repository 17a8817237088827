<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Training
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.MsgLbl = New System.Windows.Forms.Label()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(520, 36)
        Me.MoveLbl.TabIndex = 0
        Me.MoveLbl.Text = "  DordaFen Free Version"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MsgLbl
        '
        Me.MsgLbl.Location = New System.Drawing.Point(20, 56)
        Me.MsgLbl.Name = "MsgLbl"
        Me.MsgLbl.Size = New System.Drawing.Size(480, 90)
        Me.MsgLbl.TabIndex = 1
        Me.MsgLbl.Text = "DordaFen Free Version : There is usage limit, 20 Vouchers Per Day."
        '
        'CloseBtn
        '
        Me.CloseBtn.Location = New System.Drawing.Point(400, 160)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(100, 30)
        Me.CloseBtn.TabIndex = 2
        Me.CloseBtn.Text = "OK"
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'Training
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 206)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.MsgLbl)
        Me.Controls.Add(Me.MoveLbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Training"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Training"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents MsgLbl As System.Windows.Forms.Label
    Friend WithEvents CloseBtn As System.Windows.Forms.Button

End Class
