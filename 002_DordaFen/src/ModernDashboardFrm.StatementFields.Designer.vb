Namespace Global.DordaFen
Partial Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DashboardTabs As DashboardTabControl
    Friend WithEvents SalesSummaryPage As TabPage
    Friend WithEvents PaymentModePage As TabPage
    Friend WithEvents StatementPage As TabPage
    Friend WithEvents StatementLayout As TableLayoutPanel
    Friend WithEvents StatementFilters As TableLayoutPanel
    Friend WithEvents StatementBranchCaption As Label
    Friend WithEvents StatementEmployeeCaption As Label
    Friend WithEvents StatementAsAtCaption As Label
    Friend WithEvents StatementPartyButtons As TableLayoutPanel
    Friend WithEvents StatementCustomersButton As Button
    Friend WithEvents StatementSuppliersButton As Button
    Friend WithEvents StatementBranchCombo As DashboardFilterComboBox
    Friend WithEvents StatementEmployeeCombo As DashboardFilterComboBox
    Friend WithEvents StatementAsAtPicker As DateTimePicker
    Friend WithEvents StatementApplyButton As Button
    Friend WithEvents StatementCards As TableLayoutPanel
    Friend WithEvents StatementTotalCard As TableLayoutPanel
    Friend WithEvents StatementTotalCaption As Label
    Friend WithEvents StatementTotalLabel As Label
    Friend WithEvents StatementCountCard As TableLayoutPanel
    Friend WithEvents StatementCountCaption As Label
    Friend WithEvents StatementCountLabel As Label
    Friend WithEvents StatementOlderCard As TableLayoutPanel
    Friend WithEvents StatementOlderCaption As Label
    Friend WithEvents StatementOver120Label As Label
    Friend WithEvents StatementToolbar As TableLayoutPanel
    Friend WithEvents StatementSearchCaption As Label
    Friend WithEvents StatementSearchBox As TextBox
    Friend WithEvents StatementPartySearchCaption As Label
    Friend WithEvents StatementPartySearchBox As TextBox
    Friend WithEvents StatementSortCaption As Label
    Friend WithEvents StatementSortCombo As DashboardFilterComboBox
    Friend WithEvents StatementPrintButton As Button
    Friend WithEvents StatementExcelButton As Button
    Friend WithEvents StatementBands As TableLayoutPanel
    Friend WithEvents StatementAllButton As Button
    Friend WithEvents StatementAge30Button As Button
    Friend WithEvents StatementAge60Button As Button
    Friend WithEvents StatementAge90Button As Button
    Friend WithEvents StatementAge120Button As Button
    Friend WithEvents StatementOlderButton As Button
    Friend WithEvents StatementCurrencyLabel As Label
    Friend WithEvents StatementResultsPanel As Panel
    Friend WithEvents StatementDetailPanel As TableLayoutPanel
    Friend WithEvents StatementDetailHeader As TableLayoutPanel
    Friend WithEvents StatementDetailBackButton As Button
    Friend WithEvents StatementDetailTitle As Label
    Friend WithEvents StatementAllBillsButton As Button
    Friend WithEvents StatementDetailScopeLabel As Label
    Friend WithEvents StatementBillArea As Panel
    Friend WithEvents StatementGrid As DashboardPaymentGrid
    Friend WithEvents StmtColAccount As DataGridViewTextBoxColumn
    Friend WithEvents StmtColEmployee As DataGridViewTextBoxColumn
    Friend WithEvents StmtColBalance As DataGridViewTextBoxColumn
    Friend WithEvents StmtColAge30 As DataGridViewTextBoxColumn
    Friend WithEvents StmtColAge60 As DataGridViewTextBoxColumn
    Friend WithEvents StmtColAge90 As DataGridViewTextBoxColumn
End Class
End Namespace
