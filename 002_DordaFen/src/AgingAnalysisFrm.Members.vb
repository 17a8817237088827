Namespace Global.DordaFen
Partial Public Class AgingAnalysisFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes each ledger's statement balance and band totals from SummarizeBills into the grid's
    ''' LedgerHeadTbl; ledgers without bills get zero. The rows stay unchanged for saving.
    ''' </summary>
    Private Sub ApplyBalances(totals As DataTable)
        For Each ledger As DataRow In DordaFenDBDataSet.LedgerHeadTbl.Rows
            Dim total = totals.Rows.Find(ledger("LedID"))
            ledger(totalFields(0)) = If(total Is Nothing, 0D, CDec(total("CalculatedTotal")))
            For Each field In totalFields.Skip(1)
                ledger(field) = If(total Is Nothing, 0D, CDec(total(field)))
            Next
        Next
        DordaFenDBDataSet.LedgerHeadTbl.AcceptChanges()
    End Sub

    ' The as-of date and filters the bills were generated with, for the statement heading.
    Private Sub CaptureAgingReportContext()
        generatedReportAsOf = AsOfDateTimePicker.Value.Date
        generatedReportFilters = PartyCombo.Text & "  |  " & BranchCombo.Text & "  |  " & EmployeeCombo.Text
    End Sub
End Class
End Namespace
