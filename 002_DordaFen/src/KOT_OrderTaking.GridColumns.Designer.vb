Namespace Global.DordaFen
Partial Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrderMainNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KOT4RTBox As System.Windows.Forms.RichTextBox
    Friend WithEvents KOT3RTBox As System.Windows.Forms.RichTextBox
    Friend WithEvents KOT2RTBox As System.Windows.Forms.RichTextBox
    Friend WithEvents KOT_ItemsDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FillByFillByOrderMainNoStatusBranchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OrderMainNoToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OrderMainNoToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents StatusToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents StatusToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BranchToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BranchToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByFillByOrderMainNoStatusBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByFillByOrderNoStatusBranchToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OrderNoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OrderNoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents StatusToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents StatusToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BranchToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BranchToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByFillByOrderNoStatusBranchToolStripButton As System.Windows.Forms.ToolStripButton

End Class
End Namespace
