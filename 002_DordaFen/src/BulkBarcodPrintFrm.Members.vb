' Loads one label row's data and tracks the printer checks, Windows queue reads and print
' submission for this form. LoadRowReportDataAsync copies the company rows on the calling thread.
' It then fills the item, conversion and, in batch mode, batch tables on a worker and builds the
' label DataSet with BuildPrintRowData. RenderPrintLabel clears printSubmission before printing,
' and CheckPrintSubmissionAttempt reports whether that box became nonzero. The shared
' queueReadInProgress flag is claimed by ReadBulkQueueStatusAsync and released when
' QueueCheck.BulkPrintJobStatus ends, so reads started that way never overlap.
Namespace Global.DordaFen
Partial Public Class BulkBarcodPrintFrm
    Inherits System.Windows.Forms.Form

    ' Printer and queue checks, and the job last handed to Windows (printer, job name).
    Private printerCheck As Task(Of String)
    Private printerBeingChecked As String
    ''' <summary>
    ''' Shared by every instance of the form, and 1 while a queue read is running. It stays 1 after
    ''' ReadBulkQueueStatusAsync gives up at 3 s, until the query itself ends.
    ''' </summary>
    Private Shared queueReadInProgress As Integer
    Private lastJobName As String
    Private lastJobPrinter As String

    ' Settings of the row being printed, the active branch's company row and the submission flag.
    Private CurrentConnection, BarcodeTemplate As BulkPrintSettings
    Private BrandImage As DataTable
    Private ReadOnly printSubmission As New System.Runtime.CompilerServices.StrongBox(Of Integer)

    Private NotInheritable Class QueueCheck
        Public Shared Function BulkPrintJobStatus(printerName As String, documentName As String) As String
            Try
                Return ReadBulkQueueStatus(printerName, documentName)
            Catch ex As Exception
                Return "Windows print queue status is not available. " & ex.Message
            Finally
                ' Released in Finally so a failed query still frees the flag. Otherwise every
                ' later ReadBulkQueueStatusAsync call would only report waiting.
                System.Threading.Interlocked.Exchange(queueReadInProgress, 0)
            End Try
        End Function

        ' "" when the printer is ready, else the reason it is not.
        Public Shared Function PrinterReady(printerName As String) As String
            Dim printer As New System.Drawing.Printing.PrinterSettings With {.PrinterName = printerName}
            If Not printer.IsValid Then
                Return "Printer " & printerName & " is not installed."
            End If
            Return ""
        End Function
    End Class

    Private Class BulkLabelData
        Public Data As DataSet

        ''' <summary>
        ''' Lets a DataSet be passed wherever BulkLabelData is expected. The DataSet is wrapped by
        ''' reference, not copied.
        ''' </summary>
        Public Shared Widening Operator CType(data As DataSet) As BulkLabelData
            Return New BulkLabelData With {.Data = data}
        End Operator
    End Class

    Private Function LoadRowReportDataAsync(entry As BulkPrintEntry, settings As BulkPrintSettings, token As System.Threading.CancellationToken) As Task(Of DataSet)
        ' The company rows are copied here, before Task.Run, so the worker reads only this
        ' detached table and never the form's binding source.
        BrandImage = DordaFenDBDataSet.CompanyTBL.Clone()
        For Each companyRow As DataRowView In CompanyTBLBindingSource
            BrandImage.ImportRow(companyRow.Row)
        Next
        CurrentConnection = settings
        ' Captured in a local so that a later call replacing BrandImage does not change the table
        ' this worker uses.
        Dim company = BrandImage
        Return Task.Run(Function()
                            Using ds = New DordaFenDBDataSet()
                                Using taItem = New DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
                                    Using taBatch = New DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter()
                                        Using taUc = New DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter()
                                            Dim itemCode = PrintRowText(entry.RowData, "MItemCode")
                                            ' Each call uses its own dataset and adapters, with
                                            ' the connection string taken from the captured
                                            ' settings rather than the main form.
                                            taItem.Connection.ConnectionString = settings.Connection
                                            taItem.FillByItemCode(ds.ItemHeadTbl, itemCode)
                                            token.ThrowIfCancellationRequested()
                                            taUc.Connection.ConnectionString = settings.Connection
                                            taUc.FillByConvItemCode(ds.UnitConvertionHead, itemCode)
                                            token.ThrowIfCancellationRequested()
                                            ' Outside batch mode BatchHead stays empty, and
                                            ' BuildPrintRowData then uses only its schema.
                                            If settings.IsBatch Then
                                                taBatch.Connection.ConnectionString = settings.Connection
                                                taBatch.FillByBatchCode(ds.BatchHead, PrintRowText(entry.RowData, "MBatchCode"))
                                            End If
                                            token.ThrowIfCancellationRequested()
                                            ' BuildPrintRowData copies the tables into a new
                                            ' DataSet, so the result outlives the dataset disposed
                                            ' by the Using block.
                                            Return BuildPrintRowData(entry.RowData, settings.IsBatch, ds.ItemHeadTbl, ds.BatchHead, company, ds.UnitConvertionHead)
                                        End Using
                                    End Using
                                End Using
                            End Using
                        End Function, token)
    End Function

    ' Runs on a worker thread: prints the previewed label data, entry.Copies times.
    Private Sub RenderPrintLabel(labelData As BulkLabelData, entry As BulkPrintEntry, settings As BulkPrintSettings)
        ' Cleared so a value left by the previous row cannot make this row look already submitted.
        printSubmission.Value = 0
        BarcodeTemplate = settings
        PrintRow(labelData.Data, entry.Copies, printCancellation.Token, NewBulkJobName(), printSubmission)
    End Sub

    Private Function CheckPrintSubmissionAttempt(ByRef started As Integer) As Boolean
        ' CompareExchange with 0 and 0 is an atomic read that never changes the box. started is
        ' only ever raised to 1, so once a submission is seen it stays reported.
        If System.Threading.Interlocked.CompareExchange(printSubmission.Value, 0, 0) <> 0 Then started = 1
        Return started <> 0
    End Function
End Class
End Namespace
