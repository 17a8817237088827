' Members of InvoiceQPFrm that the Visual Basic code uses and that no file declares (types as in InvoiceFrm, of which this form is the quick-print variant).
Partial Class InvoiceQPFrm

    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents FillByProjVcNoProjBranchEquelToolStripButton As ToolStripButton
    Friend WithEvents FillByVBToolStripButton As ToolStripButton
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents PrintPageSizeComboBox As ComboBox
    Friend WithEvents VcNameTxt As TextBox
    Friend WithEvents VcNoTxt As TextBox
    Friend WithEvents VoucherSettingTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents VoucherType As TextBox
    Friend WithEvents partytxt As TextBox
    Friend WithEvents savebttn As Button
    Friend WithEvents ProjectReferNo As TextBox
    Friend WithEvents StockLocationtxt As TextBox

End Class
