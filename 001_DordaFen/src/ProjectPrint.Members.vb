' Members of ProjectPrint that its code and its callers use and that no file declares (types from their use), written in Visual Basic.
Partial Class ProjectPrint

    ''' <summary>
    ''' Declared WithEvents, so a Handles clause on any of these fields stays attached when the
    ''' field is assigned a new instance.
    ''' </summary>
    Friend WithEvents ProjectNoTxt As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportTittleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportTittleTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ReportTittleTableAdapter
    Friend WithEvents ProjectHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.ProjectHeadTableAdapter
    ''' <summary>
    ''' The two binding sources share one voucher table name, but each BindingSource keeps its own
    ''' current position, filter and sort.
    ''' </summary>
    Friend WithEvents LedgerVoucherTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerVoucherTBLBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerVoucherTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerVoucherTBLTableAdapter
    Friend WithEvents TransactionsTBLBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The Text of these tool strip boxes is always a String, so numeric use needs a conversion.
    ''' </summary>
    Friend WithEvents MProjectRefToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MVoucherTypeToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MBranchToolStripTextBox As System.Windows.Forms.ToolStripTextBox

End Class
