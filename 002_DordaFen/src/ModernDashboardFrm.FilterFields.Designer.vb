Namespace Global.DordaFen
Partial Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents StmtColAge120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmtColOlder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatementBreakdownGrid As DordaFen.DashboardPaymentGrid
    Friend WithEvents StmtBandPeriod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmtBandOutstanding As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatementDetailGrid As DordaFen.DashboardPaymentGrid
    Friend WithEvents StmtBillDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmtBillVoucher As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmtBillReference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmtBillAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmtBillSettled As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmtBillOutstanding As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmtBillStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmtBillAge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatementStatusLabel As System.Windows.Forms.Label
    Friend WithEvents TabsBar As System.Windows.Forms.Panel
    Friend WithEvents OuterScroll As System.Windows.Forms.Panel
    Friend WithEvents PaymentScroll As System.Windows.Forms.Panel
    Friend WithEvents PageContent As System.Windows.Forms.Panel
    Friend WithEvents PaymentPageContent As System.Windows.Forms.Panel
    Friend WithEvents HeaderLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PeriodFilters As System.Windows.Forms.Panel
    Friend WithEvents PaymentPeriodFilters As System.Windows.Forms.Panel
    Friend WithEvents ScopeFilters As System.Windows.Forms.Panel
    Friend WithEvents PaymentScopeFilters As System.Windows.Forms.Panel
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentStatusLabel As System.Windows.Forms.Label
    Friend WithEvents PeriodStrip As System.Windows.Forms.Panel
    Friend WithEvents PaymentPeriodStrip As System.Windows.Forms.Panel
    Friend WithEvents TodayButton As System.Windows.Forms.Button
    Friend WithEvents PaymentTodayButton As System.Windows.Forms.Button
    Friend WithEvents YesterdayButton As System.Windows.Forms.Button
    Friend WithEvents PaymentYesterdayButton As System.Windows.Forms.Button
    Friend WithEvents Last7DaysButton As System.Windows.Forms.Button
    Friend WithEvents PaymentLast7DaysButton As System.Windows.Forms.Button
    Friend WithEvents ThisMonthButton As System.Windows.Forms.Button
    Friend WithEvents PaymentThisMonthButton As System.Windows.Forms.Button
    Friend WithEvents PreviousMonthButton As System.Windows.Forms.Button
    Friend WithEvents PaymentPreviousMonthButton As System.Windows.Forms.Button
    Friend WithEvents CustomDatesButton As System.Windows.Forms.Button
    Friend WithEvents PaymentCustomDatesButton As System.Windows.Forms.Button
    Friend WithEvents BranchCombo As DordaFen.DashboardFilterComboBox
    Friend WithEvents PaymentBranchCombo As DordaFen.DashboardFilterComboBox
    Friend WithEvents RangeLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentRangeLabel As System.Windows.Forms.Label
    Friend WithEvents CustomRangePanel As System.Windows.Forms.Panel
    Friend WithEvents PaymentCustomRangePanel As System.Windows.Forms.Panel
    Friend WithEvents FromLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentFromLabel As System.Windows.Forms.Label
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentToLabel As System.Windows.Forms.Label
    Friend WithEvents FromPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PaymentFromPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PaymentToPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ApplyDatesButton As System.Windows.Forms.Button
    Friend WithEvents PaymentApplyDatesButton As System.Windows.Forms.Button
    Friend WithEvents PaymentFiltersPanel As System.Windows.Forms.Panel
    Friend WithEvents ShiftLabel As System.Windows.Forms.Label
End Class
End Namespace
