' Stand-in for the report renderer Microsoft.Reporting.WinForms (not served by any registry), written
' from the program's callers: LocalReport (ReportPath, ReportEmbeddedResource, LoadReportDefinition,
' DataSources, SetParameters, GetDataSourceNames, DisplayName, Render, ListRenderingExtensions),
' ReportDataSource, ReportParameter, Warning, RenderingExtension and ServerReport.BearerToken.
' A report is read from its .rdlc (an embedded resource of the calling assembly, a file, or the
' definition handed over); a missing definition fails as the real renderer does, with a
' LocalProcessingException. The rows of the bound data sources are laid out as a plain table
' (ReportContent) and rendered as PDF, Excel (.xlsx) or PNG.
Namespace Microsoft.Reporting.WinForms

    Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As System.Text.Encoding, mimeType As String, willSeek As Boolean) As Stream

    Public NotInheritable Class Warning
    End Class

    Public NotInheritable Class RenderingExtension
        Public ReadOnly Property Name As String
        Public ReadOnly Property LocalizedName As String

        Friend Sub New(name As String, localizedName As String)
            Me.Name = name
            Me.LocalizedName = localizedName
        End Sub
    End Class

    Public Class LocalProcessingException
        Inherits Exception

        Public Sub New(message As String, innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

    Public NotInheritable Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New Specialized.StringCollection()

        Public Sub New(name As String, value As String)
            Me.Name = name
            Values.Add(value)
        End Sub
    End Class

    Public NotInheritable Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, dataSourceValue As Object)
            Me.Name = name
            Value = dataSourceValue
        End Sub
    End Class

    Public NotInheritable Class ReportDataSourceCollection
        Inherits ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public NotInheritable Class ServerReport
        Public Property BearerToken As String
    End Class

    Public MustInherit Class Report
        Private _displayName As String
        Friend ReadOnly Parameters As New List(Of ReportParameter)()
        Friend Definition As String

        Public Property DisplayName As String
            Get
                Return If(_displayName, DefaultName())
            End Get
            Set(value As String)
                _displayName = value
            End Set
        End Property

        Friend MustOverride Function DefaultName() As String
        Friend MustOverride Function Process() As ReportContent

        Public Sub LoadReportDefinition(reader As TextReader)
            Definition = reader.ReadToEnd()
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Me.Parameters.RemoveAll(Function(q) String.Equals(q.Name, p.Name, StringComparison.OrdinalIgnoreCase))
                Me.Parameters.Add(p)
            Next
        End Sub

        Public Function ListRenderingExtensions() As RenderingExtension()
            ' Only three extensions are listed here. The real LocalReport also offers Word (WORD,
            ' WORDOPENXML) and the legacy Excel format.
            Return {New RenderingExtension("PDF", "PDF"), New RenderingExtension("EXCELOPENXML", "Excel"), New RenderingExtension("IMAGE", "Image")}
        End Function

        Public Function Render(format As String) As Byte()
            Return Render(format, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        End Function

        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            Dim content As ReportContent = Process()
            streams = New String() {}
            warnings = New Warning() {}
            encoding = Nothing
            Select Case format.ToUpperInvariant()
                Case "PDF"
                    mimeType = "application/pdf" : fileNameExtension = "pdf"
                    Return content.ToPdf()
                ' "EXCEL" gives an .xlsx workbook in this stub. In the real renderer, "EXCEL" is
                ' the legacy format and produces an .xls file.
                Case "EXCELOPENXML", "EXCEL"
                    mimeType = "application/vnd.openxmlformats-officedocument.spreadsheetml.sheet" : fileNameExtension = "xlsx"
                    Return content.ToXlsx()
                ' This stub always gives a single PNG and ignores deviceInfo. The real IMAGE
                ' renderer reads OutputFormat from deviceInfo and defaults to TIFF.
                Case "IMAGE"
                    mimeType = "image/png" : fileNameExtension = "png"
                    Using ms As New MemoryStream(), bmp As Bitmap = content.ToBitmap(96)
                        bmp.Save(ms, Imaging.ImageFormat.Png)
                        Return ms.ToArray()
                    End Using
                Case Else
                    Throw New ArgumentOutOfRangeException(NameOf(format))
            End Select
        End Function
    End Class

    Public NotInheritable Class LocalReport
        Inherits Report
        Implements IDisposable

        Private _reportPath As String
        Private _embeddedResource As String
        Private resourceAssembly As System.Reflection.Assembly
        Friend PageSettings As PageSettings

        Public ReadOnly Property DataSources As New ReportDataSourceCollection()

        Public Property ReportPath As String
            Get
                Return _reportPath
            End Get
            Set(value As String)
                If String.Equals(value, _reportPath) Then Return
                _reportPath = value
                _embeddedResource = Nothing
                Definition = Nothing
            End Set
        End Property

        ' The resource is looked up in the assembly that names it (the program's forms). Setting
        ' the same name (or Nothing) again leaves a loaded definition in place.
        Public Property ReportEmbeddedResource As String
            Get
                Return _embeddedResource
            End Get
            <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
            Set(value As String)
                If String.Equals(value, _embeddedResource) Then Return
                _embeddedResource = value
                _reportPath = Nothing
                Definition = Nothing
                resourceAssembly = System.Reflection.Assembly.GetCallingAssembly()
            End Set
        End Property

        Friend ReadOnly Property HasDefinition As Boolean
            Get
                Return Definition IsNot Nothing OrElse Not String.IsNullOrEmpty(_reportPath) OrElse Not String.IsNullOrEmpty(_embeddedResource)
            End Get
        End Property

        Friend Overrides Function DefaultName() As String
            If Not String.IsNullOrEmpty(_reportPath) Then Return Path.GetFileNameWithoutExtension(_reportPath.Replace("\"c, "/"c))
            If Not String.IsNullOrEmpty(_embeddedResource) Then Return Path.GetFileNameWithoutExtension(_embeddedResource)
            Return "Report"
        End Function

        Public Function GetDataSourceNames() As IList(Of String)
            Return ReportContent.DataSetNames(LoadDefinition())
        End Function

        ' Renders every page as an image into a stream the caller hands out (one per page).
        Public Overloads Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
            ' Any format other than IMAGE throws here. The real LocalReport can also render PDF,
            ' Excel and Word through a CreateStreamCallback.
            If Not String.Equals(format, "IMAGE", StringComparison.OrdinalIgnoreCase) Then Throw New ArgumentOutOfRangeException(NameOf(format))
            Dim content As ReportContent = Process()
            warnings = New Warning() {}
            Dim pageNumber As Integer = 0
            For Each page As Bitmap In content.PageBitmaps(96)
                pageNumber += 1
                Dim target As Stream = createStream(DisplayName & "_" & pageNumber, "png", Nothing, "image/png", False)
                page.Save(target, Imaging.ImageFormat.Png)
                page.Dispose()
            Next
        End Sub

        Friend Overrides Function Process() As ReportContent
            Return New ReportContent(LoadDefinition(), DisplayName, Parameters, DataSources, PageSettings)
        End Function

        Private Function LoadDefinition() As XDocument
            Try
                Dim text As String = Definition
                If text Is Nothing AndAlso Not String.IsNullOrEmpty(_embeddedResource) Then
                    For Each asm As System.Reflection.Assembly In {resourceAssembly, System.Reflection.Assembly.GetEntryAssembly()}
                        Dim s As Stream = If(asm Is Nothing, Nothing, asm.GetManifestResourceStream(_embeddedResource))
                        If s IsNot Nothing Then
                            Using reader As New StreamReader(s)
                                text = reader.ReadToEnd()
                            End Using
                            Exit For
                        End If
                    Next
                    If text Is Nothing Then Throw New ApplicationException("The report definition for report '" & _embeddedResource & "' has not been specified")
                ElseIf text Is Nothing AndAlso Not String.IsNullOrEmpty(_reportPath) Then
                    ' The program names its templates with Windows separators.
                    Dim file As String = If(IO.File.Exists(_reportPath), _reportPath, _reportPath.Replace("\"c, Path.DirectorySeparatorChar))
                    Try
                        text = IO.File.ReadAllText(file)
                    Catch ex As IOException
                        Throw New ApplicationException("The report definition for report '" & DefaultName() & "' has not been specified", ex)
                    End Try
                ElseIf text Is Nothing Then
                    Throw New ApplicationException("The report definition for report 'Report' has not been specified")
                End If
                Return XDocument.Parse(text)
            Catch ex As Exception
                Throw New LocalProcessingException("An error occurred during local report processing.", ex)
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
