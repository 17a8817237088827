' Members of InvoiceFrm that the Visual Basic code uses and that only the C# copy declares, written in Visual Basic.
Partial Class InvoiceFrm

    ''' <summary>
    ''' Each of A4Radio, LetterRadio, A5Btn, A5Letter, Roll and Custom has a CheckedChanged handler
    ''' that writes a size name into PageSizeTemplateComboBox and then saves, while A5VerticalBtn
    ''' has no such handler in this class.
    ''' </summary>
    Friend WithEvents A4Radio As RadioButton
    Friend WithEvents A5Btn As RadioButton
    Friend WithEvents A5Letter As RadioButton
    Friend WithEvents A5VerticalBtn As RadioButton
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents ComBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents Custom As RadioButton
    Friend WithEvents EditContentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FillByBranchToolStripButton As ToolStripButton
    Friend WithEvents FillByEqlLedNameToolStripButton As ToolStripButton
    Friend WithEvents FillByProjVcNoProjBranchEquelToolStripButton As ToolStripButton
    Friend WithEvents FillByVBToolStripButton As ToolStripButton
    Friend WithEvents FillByVoucherNameVoucherBranchToolStripButton As ToolStripButton
    Friend WithEvents LetterRadio As RadioButton
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents PageSizeSettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    ''' <summary>
    ''' PrintWidthTextBox and PrintHeightTextBox hold inches as text, which are read with Val and
    ''' multiplied by 100 when the preview's paper size is built.
    ''' </summary>
    Friend WithEvents PrintHeightTextBox As TextBox
    Friend WithEvents PrintTools As CheckBox
    Friend WithEvents PrintWidthTextBox As TextBox
    Friend WithEvents ProjectReferNo As TextBox
    Friend WithEvents Roll As RadioButton
    Friend WithEvents VcNoTxt As TextBox
    ''' <summary>
    ''' ViewReport is switched on by every save in Button3_Click, and the preview timer switches it
    ''' off partway through its run.
    ''' </summary>
    Friend WithEvents ViewReport As Button
    Friend WithEvents VoucherBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents VoucherNameToolStripTextBox As ToolStripTextBox
    Friend WithEvents VoucherType As TextBox
    Friend WithEvents partytxt As TextBox
    ''' <summary>
    ''' previewtimer disables itself at the end of its Tick, so each time it is enabled it gives one
    ''' pass that saves, syncs the radios and saves again.
    ''' </summary>
    Friend WithEvents previewtimer As System.Windows.Forms.Timer
    Friend WithEvents savebttn As Button
    Friend WithEvents tancchk As CheckBox
    Friend WithEvents StockLocationtxt As TextBox
    Friend WithEvents PrintPageSizeComboBox As ComboBox

End Class
