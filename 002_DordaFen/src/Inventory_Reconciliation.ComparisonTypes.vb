' Classifies a voucher's ledger-versus-transaction comparison and tallies vouchers for a
' reconciliation. Status ranks key, presence, completeness and amount checks, while
' VoucherCounts.Include folds each comparison into running totals.
Imports System.Data.SqlClient
Imports System.Windows.Forms.ImageListStreamer
Imports System.Web.UI.WebControls
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Web.UI

Namespace Global.DordaFen
Partial Public Class Inventory_Reconciliation
    Inherits System.Windows.Forms.Form
    Partial Private Class VoucherComparison

        Public ReadOnly Property CreditDifferent As Boolean
            Get
                ' Credit is compared only when both sides have rows and the outgoing value is
                ' complete, with both amounts rounded by RoundVoucherAmount first.
                Return LedgerRows > 0 AndAlso TransactionRows > 0 AndAlso OutComplete AndAlso RoundVoucherAmount(Credit) <> RoundVoucherAmount(ValueOut)
            End Get
        End Property

        Public ReadOnly Property Status As VoucherStatus
            Get
                ' Check order matters: a keyless voucher is Incomplete even with one side empty,
                ' and Missing wins over any amount check.
                If Not KeyComplete Then Return VoucherStatus.Incomplete
                If LedgerRows = 0 OrElse TransactionRows = 0 Then Return VoucherStatus.Missing
                If Not InComplete OrElse Not OutComplete Then Return VoucherStatus.Incomplete
                If DebitDifferent OrElse CreditDifferent Then Return VoucherStatus.Different
                Return VoucherStatus.Matched
            End Get
        End Property
    End Class
    Private Class VoucherCounts
        Public Ledger As Integer
        Public Transactions As Integer
        Public UncountedLedgerRows As Integer
        Public UncountedTransactionRows As Integer
        Public MissingVouchers As Integer

        Public Sub Include(voucher As VoucherComparison)
            ' Keyless vouchers add raw row counts, while keyed vouchers add at most one per side,
            ' however many rows they hold.
            If Not voucher.KeyComplete Then
                UncountedLedgerRows += voucher.LedgerRows
                UncountedTransactionRows += voucher.TransactionRows
            Else
                If voucher.LedgerRows > 0 Then Ledger += 1
                If voucher.TransactionRows > 0 Then Transactions += 1
                If voucher.LedgerRows = 0 OrElse voucher.TransactionRows = 0 Then MissingVouchers += 1
            End If
        End Sub

        Public ReadOnly Property Difference As Integer
            Get
                ' For example, 10 ledger and 8 transaction vouchers give 2.
                Return Ledger - Transactions
            End Get
        End Property
    End Class

    Private Enum VoucherStatus
        Matched
        Different
        Missing
        Incomplete
    End Enum

End Class
End Namespace
