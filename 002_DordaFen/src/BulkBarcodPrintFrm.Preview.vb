' Builds an on-screen print preview for the selected grid row, and lets the user add print-queue
' status to the current status text. The preview button commits pending edits and snapshots the
' row and settings. It then creates the form's cancellation source, marks the form busy and awaits
' the row preview. The preview resets both report viewers and binds every data source the template
' names to the row's data. It then waits for rendering to complete or for a 90-second timeout. The
' form field previewRowData holds that data and is disposed and replaced on each preview.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Threading
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class BulkBarcodPrintFrm
    Inherits Form

    Private Async Sub CheckQueueLink_Click(sender As Object, e As EventArgs) Handles CheckQueueLink.LinkClicked
        ' The job name and status are captured before the await, so a queue result that arrives
        ' after either has changed is dropped rather than shown.
        Dim jobName As String = lastJobName
        Dim statusText As String = statusMessage
        CheckQueueLink.Enabled = False
        Try
            Dim queueStatus As String = Await ReadBulkQueueStatusAsync(lastJobPrinter, jobName)
            ' The status is overwritten only if the form is still open, no print operation has
            ' started and the same job and message are still current.
            If Not IsDisposed AndAlso Not printOperationBusy AndAlso jobName = lastJobName AndAlso statusText = statusMessage Then
                bulkPrintStatus.Text = statusText & Environment.NewLine & queueStatus
            End If
        Finally
            If Not IsDisposed Then CheckQueueLink.Enabled = True
        End Try
    End Sub

    Private Async Function ShowRowPreviewAsync(entry As BulkPrintEntry, settings As BulkPrintSettings,
        token As CancellationToken) As Task(Of LocalReport)
        token.ThrowIfCancellationRequested()
        Dim viewer As ReportViewer = If(settings.IsBatch, BatchCodeRptView, BarcodeRptView)
        ' Both viewers are cancelled and reset, not just the one used, so neither keeps rendering
        ' or showing a previous row's report.
        BarcodeRptView.CancelRendering(0)
        BatchCodeRptView.CancelRendering(0)
        BarcodeRptView.Reset()
        BatchCodeRptView.Reset()
        BarcodeRptView.ShowToolBar = False
        BatchCodeRptView.ShowToolBar = False
        ' The previous row's data is disposed before it is replaced.
        If previewRowData IsNot Nothing Then previewRowData.Dispose()
        previewRowData = Nothing

        If entry.PreparedData Is Nothing Then
            previewRowData = Await LoadRowReportDataAsync(entry, settings, token)
        Else
            ' The prepared data moves to previewRowData and the entry's reference is cleared, so
            ' the entry no longer holds data that the next preview will dispose.
            previewRowData = entry.PreparedData
            entry.PreparedData = Nothing
        End If

        token.ThrowIfCancellationRequested()
        Using definitionReader As New StringReader(settings.Definition)
            viewer.LocalReport.LoadReportDefinition(definitionReader)
        End Using

        ' Each data source named by the template must exist as a table; a missing one stops the
        ' preview before any rendering starts.
        For Each dataSourceName As String In viewer.LocalReport.GetDataSourceNames()
            If Not previewRowData.Tables.Contains(dataSourceName) Then
                Throw New InvalidOperationException("Unsupported template data source: " & dataSourceName)
            End If
            viewer.LocalReport.DataSources.Add(New ReportDataSource(dataSourceName, previewRowData.Tables(dataSourceName)))
        Next

        Dim page As New PageSettings With {
            .PaperSize = New PaperSize("Custom", settings.Width, settings.Height),
            .Margins = New Margins(0, 0, 0, 0)
        }
        Await RenderPrintPreviewAsync(viewer, token, page)
        CheckPrintContext(settings)
        Return viewer.LocalReport
    End Function

    Private Shared Async Function RenderPrintPreviewAsync(viewer As ReportViewer, token As CancellationToken,
        page As PageSettings) As Task
        token.ThrowIfCancellationRequested()
        ' Continuations run asynchronously, so code awaiting completion does not run inside the
        ' viewer's RenderingComplete event.
        Dim completion As New TaskCompletionSource(Of Boolean)(TaskCreationOptions.RunContinuationsAsynchronously)
        Dim renderingHandler As RenderingCompleteEventHandler =
            Sub(s, args)
                completion.TrySetResult(True)
            End Sub
        AddHandler viewer.RenderingComplete, renderingHandler
        Try
            ' Page settings are applied before switching to print layout; when the viewer is
            ' already in print layout with no page given, the report is refreshed instead.
            If viewer.DisplayMode <> DisplayMode.PrintLayout Then
                If page IsNot Nothing Then viewer.SetPageSettings(page)
                viewer.SetDisplayMode(DisplayMode.PrintLayout)
            ElseIf page IsNot Nothing Then
                viewer.SetPageSettings(page)
            Else
                viewer.RefreshReport()
            End If

            ' The delay is tied to the token, so cancelling ends the wait at once and the next
            ' line throws cancellation rather than a timeout.
            Dim timeout As Task = Task.Delay(TimeSpan.FromSeconds(90), token)
            Dim finished As Task = Await Task.WhenAny(completion.Task, timeout)
            token.ThrowIfCancellationRequested()
            If finished IsNot completion.Task Then
                Throw New TimeoutException("The preview did not finish within 90 seconds. Nothing was printed for this row.")
            End If
            Await completion.Task
        Finally
            RemoveHandler viewer.RenderingComplete, renderingHandler
            ' The handler is removed on every exit, and rendering is cancelled if it never
            ' completed or the operation was cancelled.
            If Not completion.Task.IsCompleted OrElse token.IsCancellationRequested Then viewer.CancelRendering(0)
        End Try
    End Function

    Private Async Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Entry As BulkPrintEntry
        Dim settings As BulkPrintSettings

        ' Clicks are ignored while another print operation is running.
        If printOperationBusy Then Return

        Try
            CommitPrintEdits()
            If TransactionsTBLDataGridView.CurrentRow Is Nothing Then
                Throw New InvalidOperationException("Load voucher items and choose a row first.")
            End If

            Entry = SnapshotPrintEntry(TransactionsTBLDataGridView.CurrentRow)
            settings = CapturePrintSettings()
            printCancellation = New CancellationTokenSource
            SetPrintBusy(True, False)
            Button3.Text = "Generating preview..."
            Await Task.Delay(100, printCancellation.Token)
            Await ShowRowPreviewAsync(Entry, settings, printCancellation.Token)
        Catch ex As OperationCanceledException

        Catch ex As Exception
            ' Cancellation is swallowed silently above, while any other failure is reported to the
            ' user.
            MessageBox.Show(Me, ex.Message, "Print preview", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally
            ' The cancellation source and busy state are cleared whether the preview succeeded,
            ' failed or was cancelled.
            If printCancellation IsNot Nothing Then printCancellation.Dispose()
            printCancellation = Nothing
            SetPrintBusy(False, False)
        End Try
    End Sub

End Class
End Namespace
