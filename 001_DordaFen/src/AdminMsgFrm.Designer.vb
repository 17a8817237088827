<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdminMsgFrm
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
        Me.components = New System.ComponentModel.Container()
        Me.msglbl = New System.Windows.Forms.Label()
        Me.WaitSec = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.runseclbl = New System.Windows.Forms.Label()
        Me.notelbl = New System.Windows.Forms.Label()
        Me.BlinkMsgTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'msglbl
        '
        Me.msglbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msglbl.Location = New System.Drawing.Point(26, 237)
        Me.msglbl.Name = "msglbl"
        Me.msglbl.Size = New System.Drawing.Size(945, 270)
        Me.msglbl.TabIndex = 43
        Me.msglbl.Text = "o"
        Me.msglbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WaitSec
        '
        Me.WaitSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaitSec.Location = New System.Drawing.Point(1018, 58)
        Me.WaitSec.Name = "WaitSec"
        Me.WaitSec.Size = New System.Drawing.Size(152, 29)
        Me.WaitSec.TabIndex = 44
        Me.WaitSec.Text = "Label2"
        Me.WaitSec.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'runseclbl
        '
        Me.runseclbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.runseclbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.runseclbl.ForeColor = System.Drawing.Color.White
        Me.runseclbl.Location = New System.Drawing.Point(350, 189)
        Me.runseclbl.Name = "runseclbl"
        Me.runseclbl.Size = New System.Drawing.Size(294, 29)
        Me.runseclbl.TabIndex = 45
        Me.runseclbl.Text = "0"
        Me.runseclbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'notelbl
        '
        Me.notelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.notelbl.Location = New System.Drawing.Point(347, 171)
        Me.notelbl.Name = "notelbl"
        Me.notelbl.Size = New System.Drawing.Size(297, 16)
        Me.notelbl.TabIndex = 46
        Me.notelbl.Text = "note"
        Me.notelbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BlinkMsgTimer
        '
        Me.BlinkMsgTimer.Enabled = True
        Me.BlinkMsgTimer.Interval = 200
        '
        'AdminMsgFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.ClientSize = New System.Drawing.Size(999, 612)
        Me.Controls.Add(Me.notelbl)
        Me.Controls.Add(Me.runseclbl)
        Me.Controls.Add(Me.WaitSec)
        Me.Controls.Add(Me.msglbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AdminMsgFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AdminMsgFrm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents msglbl As System.Windows.Forms.Label
    Friend WithEvents WaitSec As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents runseclbl As Label
    Friend WithEvents notelbl As Label
    Friend WithEvents BlinkMsgTimer As Timer
End Class
