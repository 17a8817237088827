Namespace Global.DordaFen
Partial Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents UserLabel As Label
    Friend WithEvents ShiftCombo As DashboardFilterComboBox
    Friend WithEvents UserCombo As DashboardFilterComboBox
    Friend WithEvents ApplyPaymentButton As Button
    Friend WithEvents MetricsPanel As TableLayoutPanel
    Friend WithEvents PaymentMetricsPanel As TableLayoutPanel
    Friend WithEvents NetCard As Panel
    Friend WithEvents PaymentNetCard As Panel
    Friend WithEvents NetTitle As Label
    Friend WithEvents PaymentNetTitle As Label
    Friend WithEvents NetValue As Label
    Friend WithEvents PaymentNetValue As Label
    Friend WithEvents SalesCard As Panel
    Friend WithEvents PaymentSalesCard As Panel
    Friend WithEvents SalesTitle As Label
    Friend WithEvents PaymentSalesTitle As Label
    Friend WithEvents SalesValue As Label
    Friend WithEvents PaymentSalesValue As Label
    Friend WithEvents ReturnsCard As Panel
    Friend WithEvents PaymentReturnsCard As Panel
    Friend WithEvents ReturnsTitle As Label
    Friend WithEvents PaymentReturnsTitle As Label
    Friend WithEvents ReturnsValue As Label
    Friend WithEvents PaymentReturnsValue As Label
    Friend WithEvents NetDetail As Label
    Friend WithEvents PaymentNetDetail As Label
    Friend WithEvents ContentDeck As Panel
    Friend WithEvents PaymentContentDeck As Panel
    Friend WithEvents SummaryPanel As TableLayoutPanel
    Friend WithEvents ChartCard As Panel
    Friend WithEvents ChartHeader As Panel
    Friend WithEvents ChartTitle As Label
    Friend WithEvents ChartSubtitle As Label
    Friend WithEvents PreviousDaysButton As Button
    Friend WithEvents NextDaysButton As Button
    Friend WithEvents ChartCanvas As Panel
    Friend WithEvents BestDayRule As Panel
    Friend WithEvents BestDayLabel As Label
    Friend WithEvents RankingCard As Panel
    Friend WithEvents RankingHeader As Panel
    Friend WithEvents RankingTitle As Label
    Friend WithEvents RankingSubtitle As Label
    Friend WithEvents RankingCanvas As Panel
    Friend WithEvents PaymentPanel As Panel
    Friend WithEvents PaymentHeader As Panel
    Friend WithEvents PaymentTitle As Label
    Friend WithEvents PaymentSubtitle As Label
    Friend WithEvents PaymentCanvas As TableLayoutPanel
    Friend WithEvents PaymentSalesPie As DashboardPaymentPie
    Friend WithEvents PaymentAccountsGrid As DashboardPaymentGrid
    Friend WithEvents PaymentAccountColumn As DataGridViewTextBoxColumn
    Friend WithEvents PaymentTransactionsColumn As DataGridViewTextBoxColumn
    Friend WithEvents PaymentSalesColumn As DataGridViewTextBoxColumn
End Class
End Namespace
