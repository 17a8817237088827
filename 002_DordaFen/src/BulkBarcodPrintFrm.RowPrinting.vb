' Prints barcode labels for a sequence of rows, one row at a time. For each row, a worker task
' loads the item, its unit conversions and, in batch mode, the batch record, then builds a print
' DataSet with BuildPrintRowData. A second worker task hands that DataSet to PrintRow, which binds
' it to the BarcodeTemplate report. PrintRowReportInner renders a report to EMF pages in memory
' and sends them through a PrintDocument, repeating the full page set once per copy. Cancellation
' is checked between database fills and before every printed page.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Text
Imports System.Threading
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class BulkBarcodPrintFrm
    Inherits Form

    ''' <summary>
    ''' Each row's load is awaited and then its print, so the UI thread stays free while only one
    ''' row is in progress at a time.
    ''' </summary>
    Private Async Sub PrintRows(rows As IEnumerable, cancellationToken As CancellationToken)
        ' An OperationCanceledException thrown anywhere in the loop, including one raised by
        ' Task.Run, is caught and dropped, so cancelling just ends the loop; other exceptions are
        ' not caught here.
        Try

        For Each row As Object In rows
            cancellationToken.ThrowIfCancellationRequested()
            ' The item code is read before Task.Run, so the worker lambda only captures a string
            ' for the item lookup.
            Dim itemCode = PrintRowText(row.RowData, "MItemCode")

            Dim printRow = Await Task.Run(Function()

                                              cancellationToken.ThrowIfCancellationRequested()

                                              ' A fresh DataSet and fresh adapters for each row
                                              ' mean the tables hold only this row's records, and
                                              ' the Using blocks release them once
                                              ' BuildPrintRowData returns.
                                              Using ds = New DordaFenDBDataSet()
                                                  Using taItem = New DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
                                                      Using taBatch = New DordaFenDBDataSetTableAdapters.BatchHeadTableAdapter()
                                                          Using taUc = New DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter()
                                                              ' Every adapter gets the current connection string
                                                              ' before its fill; each adapter is given it
                                                              ' separately.
                                                              taItem.Connection.ConnectionString = CurrentConnection.Connection
                                                              taItem.FillByItemCode(ds.ItemHeadTbl, itemCode)
                                                              cancellationToken.ThrowIfCancellationRequested()
                                                              taUc.Connection.ConnectionString = CurrentConnection.Connection
                                                              taUc.FillByConvItemCode(ds.UnitConvertionHead, itemCode)
                                                              cancellationToken.ThrowIfCancellationRequested()

                                                              ' Outside batch mode BatchHead stays empty but is
                                                              ' still passed to BuildPrintRowData.
                                                              If CurrentConnection.IsBatch Then
                                                                  taBatch.Connection.ConnectionString = CurrentConnection.Connection
                                                                  taBatch.FillByBatchCode(ds.BatchHead, PrintRowText(row.RowData, "MBatchCode"))
                                                              End If
                                                              cancellationToken.ThrowIfCancellationRequested()
                                                              Return BuildPrintRowData(row.RowData, CurrentConnection.IsBatch,
                                                                                           ds.ItemHeadTbl, ds.BatchHead, BrandImage, ds.UnitConvertionHead)
                                                          End Using
                                                      End Using
                                                  End Using
                                              End Using
                                          End Function, cancellationToken)

            cancellationToken.ThrowIfCancellationRequested()
            ' NewBulkJobName is called once per row, so each row is sent as its own print job.
            ' printSubmission is shared across rows as the flag PrintRow sets.
            Await Task.Run(Sub() Me.PrintRow(printRow, row.Copies, cancellationToken, NewBulkJobName(), printSubmission), cancellationToken)

        Next
        Catch ex As OperationCanceledException
        End Try


    End Sub

    Private Sub PrintRow(printRowData As DataSet, quantity As Integer, cancellationToken As CancellationToken, documentName As String, disAllowCancel As StrongBox(Of Integer))
        Using report = New LocalReport()

            Using sr = New StringReader(BarcodeTemplate.Definition)
                report.LoadReportDefinition(sr)
                ' Each data source name in the report definition is looked up as a table name in
                ' printRowData. A name with no matching table gets Nothing.
                For Each dataSourceName In report.GetDataSourceNames()
                    report.DataSources.Add(New ReportDataSource(dataSourceName, printRowData.Tables(dataSourceName)))
                Next
                ' The callback sets the shared StrongBox value to 1 atomically with
                ' Interlocked.Exchange.
                PrintRowReport(report, BarcodeTemplate.Printer, BarcodeTemplate.Width, BarcodeTemplate.Height, quantity, cancellationToken, documentName, Sub() Interlocked.Exchange(disAllowCancel.Value, 1))
            End Using
        End Using

    End Sub



    Private Shared Async Function PrintRowReportInner(report As LocalReport, printerName As String, width As Integer, height As Integer, quantity As Integer, cancellationToken As CancellationToken,
                                                      documentName As String, cancel As Func(Of Boolean)) As Task
        Dim streams As New List(Of Stream)()
        ' The paper is 50 units larger than the label in each direction. For example, a 400 by 300
        ' label gives 450 by 350 paper, while the image itself is still drawn at 400 by 300.
        Using doc As New PrintDocument With {.PrinterSettings = New Printing.PrinterSettings With {.PrinterName = printerName}, .DocumentName = documentName, .DefaultPageSettings = New System.Drawing.Printing.PageSettings With {.PaperSize = New System.Drawing.Printing.PaperSize("Custom2", width + 50, height + 50)}}
            ' IsValid is checked before rendering, so an unknown printer name fails without doing
            ' the report work.
            If Not doc.PrinterSettings.IsValid Then
                Throw New Exception($"invalid printer name {printerName}")
            End If
            Dim warnings As Warning() = Nothing
            With report
                .ReportPath = Nothing
                ' The EMF image renderer asks for one stream per page through the callback.
                ' Appending each stream keeps the list in page order, so streams(i) holds page i.
                .Render("Image", "<DeviceInfo>
        <OutputFormat>EMF</OutputFormat>
       
    </DeviceInfo>", Function(
                                    ByVal name As String, ByVal [extension] As String,
                                    ByVal encoding As System.Text.Encoding,
                                    ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
                                   Dim stream As New MemoryStream()
                                   streams.Add(stream)
                                   Return stream
                               End Function, warnings)
            End With

            ' These counters live outside the handler so they carry over between PrintPage events.
            Dim currentPageIndex = 0
            Dim currentQuantity = 0

            AddHandler doc.PrintPage, Sub(ByVal sender As Object, ByVal args As PrintPageEventArgs)
                                          ' Stopping here ends the job before the current page is
                                          ' drawn.
                                          If cancellationToken.IsCancellationRequested Then
                                              args.Cancel = True
                                              args.HasMorePages = False
                                              Return
                                          End If
                                          ' Each stream is rewound because it may be read again
                                          ' for the next copy.
                                          streams(currentPageIndex).Position = 0
                                          Using image = New Metafile(streams(currentPageIndex))
                                              ' Subtracting the hard margins moves the drawing
                                              ' origin back to the physical paper edge.
                                              Dim rect = New Drawing.Rectangle(args.PageBounds.Left - CInt(args.PageSettings.HardMarginX), args.PageBounds.Top - CInt(args.PageSettings.HardMarginY), width, height)
                                              'background color will be eaten by thermal paper
                                              args.Graphics.FillRectangle(Brushes.White, rect)
                                              args.Graphics.DrawImage(image, rect)
                                          End Using
                                          ' Example with 2 rendered pages and quantity 3: pages
                                          ' print 0,1,0,1,0,1, and currentQuantity reaches 3 after
                                          ' the sixth page, which stops the job. A page is drawn
                                          ' before the check, so at least one page prints.
                                          currentPageIndex = currentPageIndex + 1
                                          If currentPageIndex = streams.Count Then
                                              currentPageIndex = 0
                                              currentQuantity = currentQuantity + 1
                                          End If
                                          args.HasMorePages = currentQuantity < quantity
                                      End Sub
            ' Print runs the PrintPage handler for every page before it returns.
            doc.Print()
        End Using
    End Function

End Class
End Namespace
