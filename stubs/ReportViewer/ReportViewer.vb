' Part of the stand-in for Microsoft.Reporting.WinForms, written from the program's callers: the
' ReportViewer control (LocalReport, RefreshReport, SetDisplayMode, SetPageSettings, PrintDialog,
' PageSetupDialog, Reset, CancelRendering, ShowToolBar/ShowExportButton/ShowPrintButton, the
' RenderingBegin/RenderingComplete/ReportExport events, ...) and the enums the callers name.
' It shows the processed report as plain table pages in a scrolling picture, or the processing
' error as text, as the real viewer does. Its toolbar prints and exports (PDF, Excel, Image).
Namespace Microsoft.Reporting.WinForms

    ''' <summary>
    ''' RefreshReport renders synchronously through ReportContent and raises RenderingComplete
    ''' before it returns, whereas the real ReportViewer processes the report on a background thread
    ''' and raises the event later.
    ''' </summary>
    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public Enum ZoomMode
        Percent = 0
        FullPage = 1
        PageWidth = 2
    End Enum

    Public Enum ProcessingMode
        Local = 0
        Remote = 1
    End Enum

    Public Class RenderingCompleteEventArgs
        Inherits EventArgs

        Public ReadOnly Property Exception As Exception
        ''' <summary>
        ''' Warnings is always an empty array here, whereas the real viewer reports processing
        ''' warnings in it.
        ''' </summary>
        Public ReadOnly Property Warnings As Warning() = New Warning() {}

        Friend Sub New(exception As Exception)
            Me.Exception = exception
        End Sub
    End Class

    Public Delegate Sub RenderingCompleteEventHandler(sender As Object, e As RenderingCompleteEventArgs)

    Public Class ReportExportEventArgs
        Inherits CancelEventArgs

        Public ReadOnly Property Extension As RenderingExtension
        Public ReadOnly Property DeviceInfo As String

        Friend Sub New(extension As RenderingExtension, deviceInfo As String)
            Me.Extension = extension
            Me.DeviceInfo = deviceInfo
        End Sub
    End Class

    Public Delegate Sub ExportEventHandler(sender As Object, e As ReportExportEventArgs)

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly toolBar As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly printButton As New ToolStripButton("Print")
        Private ReadOnly exportButton As New ToolStripDropDownButton("Export")
        Private ReadOnly pagePanel As New Panel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray}
        Private ReadOnly picture As New PictureBox() With {.SizeMode = PictureBoxSizeMode.AutoSize}
        Private ReadOnly message As New Label() With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 80, .ForeColor = Color.White, .Visible = False}
        Private _localReport As New LocalReport()
        Private _displayMode As DisplayMode = DisplayMode.Normal
        Private pageSettings As PageSettings

        Public Event RenderingBegin As CancelEventHandler
        Public Event RenderingComplete As RenderingCompleteEventHandler
        Public Event ReportExport As ExportEventHandler

        Public ReadOnly Property ServerReport As New ServerReport()
        ''' <summary>
        ''' ProcessingMode, ZoomMode, DocumentMapWidth, ShowContextMenu and ServerReport are only
        ''' stored. Remote mode never renders from a report server, and the picture is always the
        ''' 96-dpi image whatever the zoom.
        ''' </summary>
        Public Property ProcessingMode As ProcessingMode
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent
        Public Property DocumentMapWidth As Integer
        Public Property ShowContextMenu As Boolean = True

        Public Sub New()
            printButton.Visible = True
            AddHandler printButton.Click, Sub() PrintDialog()
            For Each ext As RenderingExtension In _localReport.ListRenderingExtensions()
                Dim item As New ToolStripMenuItem(ext.LocalizedName)
                AddHandler item.Click, Sub() Export(ext)
                exportButton.DropDownItems.Add(item)
            Next
            toolBar.Items.AddRange(New ToolStripItem() {printButton, exportButton})
            pagePanel.Controls.Add(picture)
            pagePanel.Controls.Add(message)
            Controls.Add(pagePanel)
            Controls.Add(toolBar)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        Public ReadOnly Property DisplayMode As DisplayMode
            Get
                Return _displayMode
            End Get
        End Property

        Public Property ShowToolBar As Boolean
            Get
                Return toolBar.Visible
            End Get
            Set(value As Boolean)
                toolBar.Visible = value
            End Set
        End Property

        Public Property ShowPrintButton As Boolean
            Get
                Return printButton.Available
            End Get
            Set(value As Boolean)
                printButton.Available = value
            End Set
        End Property

        Public Property ShowExportButton As Boolean
            Get
                Return exportButton.Available
            End Get
            Set(value As Boolean)
                exportButton.Available = value
            End Set
        End Property

        ' Processes the report and shows it; a failure is shown in the viewer and handed to RenderingComplete.
        Public Sub RefreshReport()
            Dim begin As New CancelEventArgs()
            RaiseEvent RenderingBegin(Me, begin)
            If begin.Cancel Then Return
            Dim failure As Exception = Nothing
            Try
                _localReport.PageSettings = pageSettings
                Dim shown As Bitmap = _localReport.Process().ToBitmap(96)
                If picture.Image IsNot Nothing Then picture.Image.Dispose()
                picture.Image = shown
                message.Visible = False
            Catch ex As Exception
                failure = ex
                Dim text As String = ex.Message
                Dim inner As Exception = ex.InnerException
                While inner IsNot Nothing
                    text &= Environment.NewLine & inner.Message
                    inner = inner.InnerException
                End While
                message.Text = text
                message.Visible = True
                picture.Image = Nothing
            End Try
            RaiseEvent RenderingComplete(Me, New RenderingCompleteEventArgs(failure))
        End Sub

        ''' <summary>
        ''' The mode is recorded, but the picture is the same in both modes, unlike the real
        ''' print-layout view.
        ''' </summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
            _displayMode = mode
            If _localReport.HasDefinition Then RefreshReport()
        End Sub

        Public Sub SetPageSettings(pageSettings As PageSettings)
            Me.pageSettings = pageSettings
            If _localReport.HasDefinition Then RefreshReport()
        End Sub

        ''' <summary>
        ''' Returns True at once and cancels nothing, whereas the real method stops background
        ''' rendering and reports whether it stopped within the timeout.
        ''' </summary>
        Public Function CancelRendering(millisecondsTimeout As Integer) As Boolean
            Return True
        End Function

        ' Drops the report, its data sources and parameters and the viewer's settings.
        Public Sub Reset()
            _localReport = New LocalReport()
            _displayMode = DisplayMode.Normal
            pageSettings = Nothing
            picture.Image = Nothing
            message.Visible = False
        End Sub

        Public Function PrintDialog() As DialogResult
            Using doc As New PrintDocument(), dialog As New PrintDialog() With {.Document = doc, .UseEXDialog = True}
                If pageSettings IsNot Nothing Then doc.DefaultPageSettings = pageSettings
                Dim result As DialogResult = dialog.ShowDialog(Me)
                If result = DialogResult.OK Then
                    _localReport.PageSettings = pageSettings
                    Dim pages As List(Of List(Of ReportContent.Mark)) = _localReport.Process().Pages()
                    Dim index As Integer = 0
                    AddHandler doc.PrintPage, Sub(sender, e)
                                                  ReportContent.DrawPage(e.Graphics, pages(index))
                                                  index += 1
                                                  e.HasMorePages = index < pages.Count
                                              End Sub
                    doc.Print()
                End If
                Return result
            End Using
        End Function

        Public Function PageSetupDialog() As DialogResult
            Using dialog As New PageSetupDialog() With {.PageSettings = If(pageSettings, New PageSettings())}
                Dim result As DialogResult = dialog.ShowDialog(Me)
                If result = DialogResult.OK Then SetPageSettings(dialog.PageSettings)
                Return result
            End Using
        End Function

        Private Sub Export(extension As RenderingExtension)
            Dim e As New ReportExportEventArgs(extension, Nothing)
            RaiseEvent ReportExport(Me, e)
            If e.Cancel Then Return
            Try
                Dim mimeType As String = Nothing, encoding As String = Nothing, fileExtension As String = Nothing
                Dim streams As String() = Nothing, warnings As Warning() = Nothing
                Dim bytes As Byte() = _localReport.Render(extension.Name, Nothing, mimeType, encoding, fileExtension, streams, warnings)
                Using dialog As New SaveFileDialog() With {.Filter = extension.LocalizedName & " (*." & fileExtension & ")|*." & fileExtension, .FileName = _localReport.DisplayName & "." & fileExtension}
                    If dialog.ShowDialog(Me) = DialogResult.OK Then File.WriteAllBytes(dialog.FileName, bytes)
                End Using
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, "Export", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub
    End Class

End Namespace
