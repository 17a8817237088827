Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every item's opening, current-period and pending quantities and values for the
    ''' selected branch and dates. The selection is captured first, so printing and later refreshes
    ''' describe the same scope; a failed or cancelled load leaves no loaded selection to print.
    ''' </summary>
    Private Async Sub LoadReportBtn_Click(sender As Object, e As EventArgs) Handles LoadReportBtn.Click
        If inventoryCostRecalculating OrElse quantityCancellation IsNot Nothing Then Return
        If Not allbranchcheck.Checked AndAlso String.IsNullOrWhiteSpace(BranchCmb.Text) Then
            MessageBox.Show(Me, "Please select a branch or All branches.", "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        If Not UpdateOpeningDateFromCurrentPeriod() OrElse
           VeryOldDatePicker.Value.Date > OpeningDatePicker.Value.Date OrElse
           CurrentPeriodFromPic.Value.Date > CurrentPeriodToPic.Value.Date Then
            MessageBox.Show(Me, "Please select valid opening and current period dates.", "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        CaptureInventoryPrintContext(allbranchcheck.Checked, BranchCmb.Text, VeryOldDatePicker.Value, OpeningDatePicker.Value, CurrentPeriodFromPic.Value, CurrentPeriodToPic.Value)
        Dim context = loadedInventoryPrintContext
        Dim cancellation As New Threading.CancellationTokenSource()
        quantityCancellation = cancellation
        SetInventoryReportLoading(True)
        Try
            ' The end dates are inclusive on screen and exclusive in the query.
            ApplyQuantities(Await ReadQuantitiesAsync(Form1.DTConText.Text, context.Branch, context.AllBranches,
                                                      context.OpeningStart, context.OpeningEnd.AddDays(1),
                                                      context.PeriodStart, context.PeriodEnd.AddDays(1), cancellation.Token))
        Catch ex As Exception
            loadedInventoryPrintContext = Nothing
            ' A load cancelled because the form closed needs no message.
            If Not TypeOf ex Is OperationCanceledException Then
                MessageBox.Show(Me, ex.Message, "Inventory Value Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally
            quantityCancellation = Nothing
            cancellation.Dispose()
            SetInventoryReportLoading(False)
        End Try
    End Sub

End Class
End Namespace
