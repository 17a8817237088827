Namespace Global.DordaFen
    Partial Class BulkBarcodPrintFrm
        Inherits System.Windows.Forms.Form

        Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
        Friend WithEvents TransactionsTBLBindingSource As BindingSource
        Friend WithEvents TransactionsTBLTableAdapter As DordaFenDBDataSetTableAdapters.TransactionsTBLTableAdapter
        Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
        Friend WithEvents TransactionsTBLBindingNavigator As BindingNavigator
        Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
        Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
        Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
        Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
        Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
        Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
        Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
        Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
        Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
        Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
        Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
        Friend WithEvents TransactionsTBLBindingNavigatorSaveItem As ToolStripButton
        Friend WithEvents TransactionsTBLDataGridView As DataGridView
        Friend WithEvents VoucherCmb As ComboBox
        Friend WithEvents VcNoTxt As TextBox
        Friend WithEvents VoucherNamesTBLTableAdapter As DordaFenDBDataSetTableAdapters.VoucherNamesTBLTableAdapter
        Friend WithEvents VoucherNamesTBLBindingSource As BindingSource
        Friend WithEvents BarcodePrintRDO As RadioButton
        Friend WithEvents BatchCodePrintRDO As RadioButton
        Friend WithEvents ItemHeadTblBindingSource As BindingSource
        Friend WithEvents ItemHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
        Friend WithEvents ItemHeadTblDataGridView As DataGridView
        Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
        Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    End Class
End Namespace
