''' <summary>
''' Renders a LocalReport to EMF page images held in memory, then prints them through a
''' PrintDocument. The Render callback fills the shared pages list in page order. The PrintPage
''' handler reads that list through a shared pageIndex, one page per sheet, until the list runs out.
''' </summary>
Module ReportPrinting

    ''' <summary>
    ''' Prints a local report straight to a printer, without a preview: every page is rendered as an
    ''' image and drawn on one sheet. Width and height are in hundredths of an inch; papersize names
    ''' the paper.
    ''' </summary>
    Public Sub print_microsoft_report(ByVal report As Microsoft.Reporting.WinForms.LocalReport, ByVal papersize As String, ByVal landscape As Boolean, ByVal printername As String, ByVal width As Integer, ByVal height As Integer, ByVal copies As Short)
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        ' Width and height arrive in hundredths of an inch, so dividing by 100 gives inches: a
        ' width of 850 becomes "8.5in". The invariant culture keeps the decimal point a dot
        ' whatever the machine's locale, and all four margins are zero so the image fills the
        ' page.
        Dim deviceInfo As String = "<DeviceInfo><OutputFormat>EMF</OutputFormat><PageWidth>" & (width / 100).ToString(inv) & "in</PageWidth><PageHeight>" & (height / 100).ToString(inv) & "in</PageHeight><MarginTop>0in</MarginTop><MarginLeft>0in</MarginLeft><MarginRight>0in</MarginRight><MarginBottom>0in</MarginBottom></DeviceInfo>"
        Dim pages As New List(Of IO.Stream)
        Dim warnings As Microsoft.Reporting.WinForms.Warning() = Nothing
        ' Render calls this callback once for each page it produces, and each call gets a fresh
        ' MemoryStream appended to pages, so list position equals page number.
        report.Render("Image", deviceInfo, Function(name As String, extension As String, encoding As Text.Encoding, mimeType As String, willSeek As Boolean)
                                               Dim page As New IO.MemoryStream()
                                               pages.Add(page)
                                               Return page
                                           End Function, warnings)
        ' If rendering produced no streams, no print job is started.
        If pages.Count = 0 Then Exit Sub

        Dim pageIndex As Integer = 0
        Dim doc As New Printing.PrintDocument()
        doc.PrinterSettings.PrinterName = printername
        doc.PrinterSettings.Copies = copies
        ' PaperSize also takes hundredths of an inch, so the sheet has the same size as the page
        ' images rendered above.
        doc.DefaultPageSettings.PaperSize = New Printing.PaperSize(papersize, width, height)
        doc.DefaultPageSettings.Landscape = landscape
        doc.DefaultPageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
        AddHandler doc.PrintPage, Sub(sender As Object, e As Printing.PrintPageEventArgs)
                                      ' Rendering leaves each stream positioned at its end, and
                                      ' Image.FromStream reads from the current position, so each
                                      ' stream is rewound first.
                                      pages(pageIndex).Position = 0
                                      Using img As Image = Image.FromStream(pages(pageIndex))
                                          e.Graphics.DrawImage(img, e.PageBounds)
                                      End Using
                                      pageIndex += 1
                                      ' With 3 pages, the flag is true after pages 1 and 2 (1 < 3,
                                      ' 2 < 3) and false after page 3 (3 < 3), which ends the job.
                                      e.HasMorePages = pageIndex < pages.Count
                                  End Sub
        doc.Print()
    End Sub

End Module
