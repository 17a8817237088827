' Validates and prepares bulk label print rows, watches a print submission while it runs, and
' reports progress in the form's status text. The preflight checks every row's codes before
' loading any report data, so a missing code fails before the slow loads begin, and it stores the
' loaded data on each entry. The monitor polls a worker task every two seconds and, once the
' caller's started callback returns true, reads the Windows queue status at most every ten
' seconds. Printer and queue checks run on thread pool tasks with time limits, so a stalled
' Windows call does not hold up the form.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Threading.Tasks
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.PowerPacks

Namespace Global.DordaFen
Partial Public Class BulkBarcodPrintFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows before firstIndex are neither checked nor reloaded, so a run can resume partway through
    ''' the list.
    ''' </summary>
    Private Async Function PreflightPrintRowsAsync(entries As List(Of BulkPrintEntry), settings As BulkPrintSettings, token As CancellationToken, Optional firstIndex As Integer = 0) As Task
        ' With IsBatch true, a row that has an item code and an MBarcode but an empty MBatchCode
        ' fails the second check below.
        Dim codeField = If(settings.IsBatch, "MBatchCode", "MBarcode")
        For rowIndex = firstIndex To entries.Count - 1
            token.ThrowIfCancellationRequested()
            Dim entry = entries(rowIndex)
            If PrintRowText(entry.RowData, "MItemCode") = "" Then
                Throw New InvalidOperationException(DescribePreflightRow(entry) & " has no item code.")
            End If
            If PrintRowText(entry.RowData, codeField) = "" Then
                Throw New InvalidOperationException(DescribePreflightRow(entry) & " has no " & If(settings.IsBatch, "batch code.", "barcode."))
            End If
        Next

        ' This pass starts only after every row has passed the text checks above.
        For rowIndex = firstIndex To entries.Count - 1
            token.ThrowIfCancellationRequested()
            Dim entry = entries(rowIndex)
            Button3.Text = "Checking item " & (rowIndex + 1).ToString & " / " & entries.Count.ToString
            ' Data from an earlier preflight is disposed before the reload, so repeated runs do
            ' not leave the old data undisposed.
            If entry.PreparedData IsNot Nothing Then
                entry.PreparedData.Dispose()
                entry.PreparedData = Nothing
            End If
            Try
                entry.PreparedData = Await LoadRowReportDataAsync(entry, settings, token)
            Catch ex As OperationCanceledException
                Throw
            Catch ex As Exception
                Throw New InvalidOperationException(DescribePreflightRow(entry) & ". " & ex.Message, ex)
            End Try
        Next

        token.ThrowIfCancellationRequested()
        ' Runs once, after every row has loaded.
        CheckPrintContext(settings)
    End Function

    Private Async Function MonitorSubmissionAsync(worker As Task, printerName As String, documentName As String, itemLabel As String, started As Func(Of Boolean), token As CancellationToken) As Task
        Dim countdown = Stopwatch.StartNew()
        Dim queueStatusTask As Task(Of String) = Nothing
        Dim queueStatus = ""
        Dim nextStatusCheckAfter = TimeSpan.Zero

        Try
            Do While Not worker.IsCompleted
                ' Each tick waits at most two seconds, so the elapsed-seconds text refreshes about
                ' every two seconds until the worker completes.
                Dim finished = Await Task.WhenAny(worker, Task.Delay(TimeSpan.FromSeconds(2)))
                If finished Is worker OrElse worker.IsCompleted Then Exit Do

                Dim status = If(token.IsCancellationRequested,
                    "Waiting for label rendering to finish.",
                    "Rendering label pages.")

                If started() Then
                    status = "Waiting for Windows to return from the print request."
                    ' Only one queue read is pending at a time, and a finished read's text stays
                    ' on screen on later ticks until a newer read replaces it.
                    If queueStatusTask IsNot Nothing AndAlso queueStatusTask.IsCompleted Then
                        queueStatus = Await queueStatusTask
                        queueStatusTask = Nothing
                    End If

                    If queueStatusTask Is Nothing AndAlso countdown.Elapsed >= nextStatusCheckAfter Then
                        queueStatusTask = ReadBulkQueueStatusAsync(printerName, documentName)
                        ' nextStatusCheckAfter starts at zero, so the first started tick reads at
                        ' once. Later reads wait ten seconds from that point, which gives reads
                        ' near 0, 10 and 20 seconds when ticks come every two seconds.
                        nextStatusCheckAfter = countdown.Elapsed.Add(TimeSpan.FromSeconds(10))
                    End If
                End If

                Dim updateText = itemLabel & " (" & Math.Floor(countdown.Elapsed.TotalSeconds).ToString & " s). " & status
                If token.IsCancellationRequested Then
                    updateText = "Stop requested. " & updateText
                End If
                updateText &= Environment.NewLine & "Printer " & printerName & "    Job " & documentName
                If queueStatus <> "" Then
                    updateText &= Environment.NewLine & queueStatus
                End If
                SetBulkPrintStatus(updateText)
            Loop
        Catch ex As Exception
            ' A failed status update is only logged. The worker is still awaited afterward, so its
            ' own result or exception reaches the caller.
            Debug.WriteLine("Bulk print status update failed: " & ex.GetType.Name)
        End Try

        Await worker
    End Function

    Friend Shared Async Function ReadBulkQueueStatusAsync(printerName As String, documentName As String) As Task(Of String)
        If String.IsNullOrWhiteSpace(printerName) OrElse String.IsNullOrWhiteSpace(documentName) Then
            Return "No print job selected."
        End If

        ' The shared flag lets only one caller across all form instances start a queue read at a
        ' time.
        If Interlocked.CompareExchange(queueReadInProgress, 1, 0) <> 0 Then
            Return "Waiting for Windows print queue status."
        End If

        Dim queueTask = Task.Run(
            Function()
                Return QueueCheck.BulkPrintJobStatus(printerName, documentName)
            End Function)

        ' After three seconds a message is returned while the queue task keeps running. Because of
        ' ConfigureAwait(False), this code must not touch controls.
        Dim finished = Await Task.WhenAny(queueTask, Task.Delay(TimeSpan.FromSeconds(3))).ConfigureAwait(False)
        If finished IsNot queueTask Then
            Return "Windows print queue has not responded yet."
        End If

        Dim status = Await queueTask.ConfigureAwait(False)
        Return status
    End Function

    Private Async Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick
        ' Header cells report a row or column index of -1, and those clicks are ignored.
        If printOperationBusy OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        If TransactionsTBLDataGridView.Columns(e.ColumnIndex).Name = "PrintRowButton" Then
            Dim row = TransactionsTBLDataGridView.Rows(e.RowIndex)
            If Not row.IsNewRow Then
                Await PrintRowsAsync(row)
            End If
        End If
    End Sub

    Private Async Function CheckPrinterAvailableAsync(printerName As String, token As CancellationToken) As Task
        Dim checkingPrinter = printerName
        ' A pending check for the same printer is awaited again rather than restarted. A pending
        ' check for a different printer makes this call throw.
        If printerCheck Is Nothing OrElse printerCheck.IsCompleted Then
            printerBeingChecked = checkingPrinter
            printerCheck = Task.Run(
                Function()
                    Return QueueCheck.PrinterReady(checkingPrinter)
                End Function)
        ElseIf printerBeingChecked <> checkingPrinter Then
            Throw New InvalidOperationException("Windows is still checking printer " & printerBeingChecked & ".")
        End If

        ' The fifteen-second delay observes the token, so a stop ends the wait early and the next
        ' line throws. The printer task itself keeps running in printerCheck.
        Dim finished = Await Task.WhenAny(
            printerCheck,
            Task.Delay(TimeSpan.FromSeconds(15), token))
        token.ThrowIfCancellationRequested()
        If finished IsNot printerCheck Then
            Throw New TimeoutException("Windows did not respond while checking printer " & checkingPrinter & ".")
        End If

        Dim printerStatus = Await printerCheck
        ' PrinterReady returns empty text when the printer is ready, and any other text becomes
        ' the error message.
        If printerStatus <> "" Then
            Throw New InvalidOperationException(printerStatus)
        End If
    End Function
End Class
End Namespace
