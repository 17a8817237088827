Namespace Global.DordaFen
Partial Class ImportingFrmV3
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProcessBtn As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents TransactionSingleTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionSingleTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionSingleTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TransactionSingleTBLBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TransactionSingleTBLBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TransactionsTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
    Friend WithEvents TransactionsTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TransactionsTBLDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TransactionSingleTBLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents QtyDisplay As Button
    Friend WithEvents ChkCount As Button
    Friend WithEvents VoucherSettingTBLBindingSource As BindingSource
    Friend WithEvents VoucherSettingTBLTableAdapter As DordaFenDBDataSetTableAdapters.VoucherSettingTBLTableAdapter
    Friend WithEvents PrefixTextBox As TextBox
    Friend WithEvents SuffixTextBox As TextBox
    Friend WithEvents MSStkLocationTextBox As TextBox
    Friend WithEvents FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStrip As ToolStrip
    Friend WithEvents MSVoucherTypeToolStripLabel As ToolStripLabel
    Friend WithEvents MSVoucherTypeToolStripTextBox As ToolStripTextBox
    Friend WithEvents MSParytToolStripLabel As ToolStripLabel
    Friend WithEvents MSParytToolStripTextBox As ToolStripTextBox
    Friend WithEvents MSBranchToolStripLabel As ToolStripLabel
    Friend WithEvents MSBranchToolStripTextBox As ToolStripTextBox
    Friend WithEvents MSProcessStatusToolStripLabel As ToolStripLabel
    Friend WithEvents MSProcessStatusToolStripTextBox As ToolStripTextBox
    Friend WithEvents FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton As ToolStripButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents FillByMSVoucherTypeMSParytMSBranchToolStrip As ToolStrip
    Friend WithEvents MSVoucherTypeToolStripLabel1 As ToolStripLabel
    Friend WithEvents MSVoucherTypeToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents MSParytToolStripLabel1 As ToolStripLabel
    Friend WithEvents MSParytToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents MSBranchToolStripLabel1 As ToolStripLabel
    Friend WithEvents MSBranchToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents FillByMSVoucherTypeMSParytMSBranchToolStripButton As ToolStripButton
    Friend WithEvents StatusTxt As Windows.Forms.TextBox
    Friend WithEvents importcountlbl As Windows.Forms.Label
    Friend WithEvents nonimportcountlbl As Windows.Forms.Label
    Friend WithEvents FillByMVoucherNameMPartyMBranchToolStrip As ToolStrip
    Friend WithEvents MVoucherNameToolStripLabel1 As ToolStripLabel
End Class
End Namespace
