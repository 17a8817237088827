' Prints barcode labels in bulk, one row at a time, and keeps a partly finished run so the user
' can review it and resume it later. PrintBtn_Click starts PrintRowsAsync, or acts as Stop by
' cancelling printCancellation while a bulk print runs. PrintRowsAsync builds a BulkPrintRun or
' reuses the retained one. It checks the printer and preflights the rows, then for each row shows
' a preview, renders it on a background task and monitors the submission. When something fails
' after at least one row was submitted, the run is stored in pendingPrintRun, and
' ReviewInterruptedRunAsync decides on the next start whether to resume it, clear it or keep it.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class BulkBarcodPrintFrm
    Inherits Form

    ''' <summary>
    ''' While an operation is busy, a click cancels only when a bulk print is running. Otherwise the
    ''' click is ignored.
    ''' </summary>
    Private Async Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        If printOperationBusy Then
            If bulkPrintRunning AndAlso printCancellation IsNot Nothing Then printCancellation.Cancel()
            Return
        End If
        Await PrintRowsAsync()
    End Sub

    ''' <summary>
    ''' Returns True only when the user answers Yes to the resume prompt. Every other path clears or
    ''' keeps pendingPrintRun, reports the outcome and returns False, so the caller exits without
    ''' printing.
    ''' </summary>
    Private Async Function ReviewInterruptedRunAsync(run As BulkPrintRun, token As Threading.CancellationToken) As Task(Of Boolean)
        Dim message As String = $"{run.Voucher} {run.VoucherNumber}{Environment.NewLine}{run.Summary()}"
        If run.LastUncertainJob IsNot Nothing Then
            SetBulkPrintStatus("Checking the Windows queue for the interrupted job...")
            ' The queue status tells the user whether the job whose submission was uncertain
            ' reached the printer before they choose to resume.
            message &= Environment.NewLine & Await ReadBulkQueueStatusAsync(run.Settings.Printer, run.LastUncertainJob)
        End If
        ' Honours Stop after the queue lookup, before any dialog opens.
        token.ThrowIfCancellationRequested()
        Dim sameContext As Boolean = run.Voucher = VoucherCmb.Text AndAlso run.VoucherNumber = VcNoTxt.Text AndAlso run.Settings.Branch = MdiMainFrm.branchlbl.Text AndAlso run.Settings.Connection = MdiMainFrm.DTConText.Text
        ' Resume is offered only when rows remain and the voucher, number, branch and connection
        ' all match the captured values. For example, a run with 5 entries and NextIndex 5 offers
        ' only clearing, even in the same context.
        If run.NextIndex = run.Entries.Count OrElse Not sameContext Then
            Dim reason As String = If(sameContext, "There are no unsubmitted rows left to resume.", "To resume, return to the original database, branch and voucher.")
            message &= Environment.NewLine & reason & Environment.NewLine & "Clear this interrupted run? Clearing it sends nothing to the printer."
            ' No is the default button, so pressing Enter keeps the run.
            If MessageBox.Show(Me, message, "Review interrupted print", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then pendingPrintRun = Nothing
        Else
            message &= Environment.NewLine & "Resume at " & DescribePreflightRow(run.Entries(run.NextIndex)) & " using the original labels, quantities and settings?" & Environment.NewLine & "Yes resumes. No clears this run without printing. Cancel keeps it for later."
            Select Case MessageBox.Show(Me, message, "Review interrupted print", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                Case DialogResult.Yes : Return True
                ' Cancel falls through and leaves pendingPrintRun in place.
                Case DialogResult.No : pendingPrintRun = Nothing
            End Select
        End If
        SetBulkPrintStatus(run.Summary() & Environment.NewLine & If(pendingPrintRun Is Nothing, "Interrupted run cleared.", "Interrupted run retained."))
        Return False
    End Function

    Private Async Function PrintRowsAsync(Optional onlyRow As DataGridViewRow = Nothing) As Task
        Dim settings As BulkPrintSettings
        Dim currentJob As String
        Dim run As BulkPrintRun
        Dim submissionStarted As Integer
        If printOperationBusy Then Return
        run = pendingPrintRun
        ' A single-row print is refused while an interrupted run exists, so the retained run is
        ' never silently replaced.
        If run IsNot Nothing AndAlso onlyRow IsNot Nothing Then
            SetBulkPrintStatus($"{run.Summary()}{Environment.NewLine}Use Review interrupted print before starting another job.")
            Return
        End If
        Dim postedJobName As String = Nothing
        currentJob = Nothing
        Try
            Dim token As Threading.CancellationToken
            ' Commits pending cell edits so the snapshot below includes them.
            CommitPrintEdits()
            If run Is Nothing Then
                ' A new run captures its rows and settings now. A resumed run keeps its original
                ' ones, so later form edits do not change it.
                run = New BulkPrintRun With {.Entries = SnapshotPrintRows(onlyRow), .Settings = CapturePrintSettings(), .Voucher = VoucherCmb.Text, .VoucherNumber = VcNoTxt.Text}
            End If
            printCancellation = New Threading.CancellationTokenSource()
            token = printCancellation.Token
            SetPrintBusy(True, True)
            PrintBtn.Text = "Stop"
            CheckQueueLink.Visible = False
            ' Here run is the retained run, because run was read from pendingPrintRun. The review
            ' happens after the busy state is set, so Stop can cancel the queue check.
            If pendingPrintRun IsNot Nothing Then
                If Not Await ReviewInterruptedRunAsync(run, token) Then Return
            Else
                lastJobName = Nothing
            End If
            settings = run.Settings
            If String.IsNullOrWhiteSpace(settings.Printer) Then Throw New InvalidOperationException("Select a printer first.")
            SetBulkPrintStatus($"Checking printer {settings.Printer}...")
            Await CheckPrinterAvailableAsync(settings.Printer, token)
            SetBulkPrintStatus($"Checking label data before submitting to {settings.Printer}...")
            ' Preflight starts at NextIndex, so rows already submitted are not checked again.
            Await PreflightPrintRowsAsync(run.Entries, settings, token, run.NextIndex)
            ' First throws if the grid has no visible column. That failure goes to the catch like
            ' any other.
            Dim printerColumn As DataGridViewColumn = TransactionsTBLDataGridView.Columns.Cast(Of DataGridViewColumn)().First(Function(column) column.Visible)
            While run.NextIndex < run.Entries.Count
                Dim labelData As BulkLabelData
                token.ThrowIfCancellationRequested()
                CheckPrintContext(settings)
                Dim rowEntry As BulkPrintEntry = run.Entries(run.NextIndex)
                currentJob = DescribePreflightRow(rowEntry)
                ' Scrolls only when the row is still in this grid and visible.
                If rowEntry.GridRow.DataGridView Is TransactionsTBLDataGridView AndAlso rowEntry.GridRow.Visible Then
                    TransactionsTBLDataGridView.CurrentCell = rowEntry.GridRow.Cells(printerColumn.Index)
                    TransactionsTBLDataGridView.FirstDisplayedScrollingRowIndex = rowEntry.GridRow.Index
                End If
                PrintBtn.Text = $"Stop - item {(run.NextIndex + 1).ToString()} / {run.Entries.Count.ToString()}"
                Button3.Text = "Preparing preview..."
                SetBulkPrintStatus($"Preparing preview for {currentJob}.")
                Await Task.Delay(100, token)
                Await ShowRowPreviewAsync(rowEntry, settings, token)
                Await Task.Delay(150, token)
                CheckPrintContext(settings)
                Button3.Text = $"Printing {rowEntry.Copies.ToString()} copies..."
                postedJobName = NewBulkJobName()
                SetBulkPrintStatus($"Rendering {currentJob} for {settings.Printer}.")
                ' The preview data is copied into a local, so the background render uses this
                ' row's data rather than reading the form field later.
                labelData = previewRowData
                Dim renderTask As Task = Task.Run(Sub() RenderPrintLabel(labelData, rowEntry, settings))
                ' The catch treats a nonzero submissionStarted as a submission that may have
                ' reached the printer.
                Await MonitorSubmissionAsync(renderTask, settings.Printer, postedJobName, currentJob, Function() CheckPrintSubmissionAttempt(submissionStarted), token)
                lastJobName = postedJobName : lastJobPrinter = settings.Printer
                ' The counters advance only after monitoring finishes without an exception. A
                ' failure leaves NextIndex on the failed row, so a resume retries that row.
                run.Submitted += 1 : run.NextIndex += 1
                ' Reset so that a failure while preparing the next row is not marked uncertain.
                submissionStarted = 0
                currentJob = Nothing
                If run.NextIndex < run.Entries.Count Then Await Task.Delay(250, token)
            End While
            pendingPrintRun = Nothing
            SetBulkPrintStatus(run.Summary())
        Catch ex As Exception
            ' Counts as stopped only when this form's source requested cancellation. Other
            ' cancellations report their own message.
            Dim stopped As Boolean = TypeOf ex Is OperationCanceledException AndAlso printCancellation IsNot Nothing AndAlso printCancellation.IsCancellationRequested
            Dim message As String = If(stopped, "Print stopped.", ex.Message)
            If currentJob IsNot Nothing Then message = $"{currentJob}. {message}"
            If submissionStarted <> 0 Then
                lastJobName = postedJobName
                lastJobPrinter = run.Settings.Printer
                run.MarkSubmissionUncertain(postedJobName)
            End If
            ' A run is kept only when at least one row was submitted. A failure on the first row
            ' discards it and, unless stopped, shows a message box.
            Dim resumable As Boolean = run IsNot Nothing AndAlso run.NextIndex > 0
            If resumable Then
                pendingPrintRun = run
                message &= Environment.NewLine & run.Summary() & Environment.NewLine & "Keep this form open and select Review interrupted print."
            End If
            SetBulkPrintStatus(message)
            If Not resumable AndAlso Not stopped Then ShowBulkPrintOutcome(message, False, MessageBoxIcon.Exclamation)
        Finally
            ' Prepared data is disposed on every entry, including a retained run, so a resumed run
            ' must prepare its rows again.
            If run IsNot Nothing Then
                For Each rowEntry As BulkPrintEntry In run.Entries
                    If rowEntry.PreparedData IsNot Nothing Then rowEntry.PreparedData.Dispose()
                    rowEntry.PreparedData = Nothing
                Next
            End If
            If printCancellation IsNot Nothing Then printCancellation.Dispose()
            printCancellation = Nothing
            SetPrintBusy(False, False)
            ' The queue link appears whenever a job name was recorded, including an uncertain one
            ' from the catch.
            CheckQueueLink.Visible = lastJobName IsNot Nothing
        End Try
    End Function
End Class
End Namespace
