Namespace Global.DordaFen
Partial Class SalesProcessDashboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalLBL2 As System.Windows.Forms.Label
    Friend WithEvents TittleLBL As System.Windows.Forms.Label
    Friend WithEvents jontittle As System.Windows.Forms.Label
    Friend WithEvents jontottal As System.Windows.Forms.Label
    Friend WithEvents BlankLBL As System.Windows.Forms.Label
    Friend WithEvents FillByMVoucherNameMInvNoMBranchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents MVoucherNameToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MVoucherNameToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MInvNoToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MInvNoToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MBranchToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MBranchToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByMVoucherNameMInvNoMBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents refreshBtn As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PiviewP As System.Windows.Forms.Button
    Friend WithEvents PIPartialCount As System.Windows.Forms.Button
    Friend WithEvents PIView As System.Windows.Forms.Button
    Friend WithEvents PiViewAdd As System.Windows.Forms.Button
    Friend WithEvents PICount As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents JobcardPartView As Button
    Friend WithEvents JobCardCountPartialPending As Button
    Friend WithEvents Jobcardpview As Button
    Friend WithEvents JobCardAddBtn As Button
    Friend WithEvents JobCardCountPending As Button
    Friend WithEvents Button12 As Button
End Class
End Namespace
