' Stand-in for IDAutomation's Windows Forms linear barcode control (not served by any registry),
' written from the program's callers (BarcodeFrm3): the properties its designer sets, DataToEncode,
' ShowText, RefreshImage, SaveImageAs and Picture. ZXing.Net encodes the data (Code 128); the
' control draws the bars at XDimensionCM x BarHeightCM with the margins and the text below.
' The designer properties that change nothing here (captions, bearer bars, Postnet, ...) are kept.
Namespace IDAutomation.Windows.Forms.LinearBarCode

    Public Enum Symbologies
        Code128 = 13
    End Enum

    Public Enum Code128CharacterSets
        NotSet = 0
    End Enum

    Public Enum Resolutions
        NotSet = 0
    End Enum

    Public Enum RotationAngles
        Rotate0 = 0
    End Enum

    Public Enum HRTextPositions
        Bottom = 0
    End Enum

    Public Class Barcode
        Inherits Control

        Private _dataToEncode As String = "123456789012"
        Private _showText As Boolean = True
        Private image As Bitmap

        Public Property SymbologyID As Symbologies = Symbologies.Code128
        Public Property Code128Set As Code128CharacterSets
        Public Property Resolution As Resolutions
        Public Property RotationAngle As RotationAngles
        Public Property ShowTextLocation As HRTextPositions
        Public Property ResolutionCustomDPI As Single = 96
        Public Property ResolutionPrinterToUse As String = ""
        Public Property BarHeightCM As Single = 1
        Public Property XDimensionCM As Single = 0.03
        Public Property XDimensionMILS As Single
        Public Property LeftMarginCM As Single = 0.2
        Public Property TopMarginCM As Single = 0.2
        Public Property TextMarginCM As Single = 0.1
        Public Property TextFontColor As Color = Color.Black
        Public Property DoPaint As Boolean = True
        Public Property FitControlToBarcode As Boolean = True
        Public Property ApplyTilde As Boolean
        Public Property BearerBarHorizontal As Integer
        Public Property BearerBarVertical As Integer
        Public Property CaptionAbove As String = ""
        Public Property CaptionBelow As String = ""
        Public Property CaptionBottomAlignment As StringAlignment
        Public Property CaptionBottomColor As Color
        Public Property CaptionBottomSpace As Single
        Public Property CaptionFontAbove As Font
        Public Property CaptionFontBelow As Font
        Public Property CaptionTopAlignment As StringAlignment
        Public Property CaptionTopColor As Color
        Public Property CaptionTopSpace As Single
        Public Property CharacterGrouping As Integer
        Public Property CheckCharacter As Boolean
        Public Property CheckCharacterInText As Boolean
        Public Property CODABARStartChar As String
        Public Property CODABARStopChar As String
        Public Property NarrowToWideRatio As Single
        Public Property OneBitPerPixelImage As Boolean
        Public Property PostnetHeightShort As Single
        Public Property PostnetHeightTall As Single
        Public Property PostnetSpacing As Single
        Public Property SuppSeparationCM As Single
        Public Property UPCESystem As String
        Public Property WhiteBarIncrease As Single

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Property DataToEncode As String
            Get
                Return _dataToEncode
            End Get
            Set(value As String)
                _dataToEncode = value
                RefreshImage()
            End Set
        End Property

        Public Property ShowText As Boolean
            Get
                Return _showText
            End Get
            Set(value As Boolean)
                _showText = value
                RefreshImage()
            End Set
        End Property

        ' Draws the barcode anew (after a change of data or resolution).
        Public Sub RefreshImage()
            If image IsNot Nothing Then image.Dispose()
            image = Nothing
            Invalidate()
        End Sub

        Public Sub SaveImageAs(fileName As String, format As ImageFormat)
            Using bmp As Bitmap = DrawBarcode(ResolutionCustomDPI)
                bmp.Save(fileName, format)
            End Using
        End Sub

        ' The barcode as a vector picture (an enhanced metafile) at screen resolution.
        Public ReadOnly Property Picture As Metafile
            Get
                Using bmp As Bitmap = DrawBarcode(96), probe As New Bitmap(1, 1), pg As Graphics = Graphics.FromImage(probe)
                    Dim hdc As IntPtr = pg.GetHdc()
                    Dim mf As Metafile
                    Try
                        mf = New Metafile(New IO.MemoryStream(), hdc, New RectangleF(0, 0, bmp.Width, bmp.Height), MetafileFrameUnit.Pixel)
                    Finally
                        pg.ReleaseHdc(hdc)
                    End Try
                    Using g As Graphics = Graphics.FromImage(mf)
                        g.DrawImage(bmp, 0, 0, bmp.Width, bmp.Height)
                    End Using
                    Return mf
                End Using
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not DoPaint Then Return
            If image Is Nothing Then
                image = DrawBarcode(96)
                If FitControlToBarcode AndAlso Size <> image.Size Then Size = image.Size
            End If
            e.Graphics.DrawImageUnscaled(image, 0, 0)
        End Sub

        Private Function DrawBarcode(dpi As Single) As Bitmap
            Dim toPixels = Function(cm As Single) CInt(Math.Round(cm / 2.54 * dpi))
            ' Code 128 is always encoded here, whatever SymbologyID holds, unlike IDAutomation's
            ' control, which encodes the symbology that SymbologyID selects.
            Dim writer As New ZXing.OneD.Code128Writer()
            Dim bars As ZXing.Common.BitMatrix = writer.encode(If(_dataToEncode, ""), ZXing.BarcodeFormat.CODE_128, 1, 1,
                New Collections.Generic.Dictionary(Of ZXing.EncodeHintType, Object) From {{ZXing.EncodeHintType.MARGIN, 0}})
            Dim moduleWidth As Integer = Math.Max(1, toPixels(XDimensionCM))
            Dim barHeight As Integer = Math.Max(1, toPixels(BarHeightCM))
            Dim left As Integer = toPixels(LeftMarginCM), top As Integer = toPixels(TopMarginCM)
            Dim fontHeight As Integer = CInt(Math.Ceiling(Font.GetHeight(dpi)))
            Dim textHeight As Integer = If(_showText, toPixels(TextMarginCM) + fontHeight, 0)
            Dim bmp As New Bitmap(left * 2 + bars.Width * moduleWidth, top * 2 + barHeight + textHeight)
            bmp.SetResolution(dpi, dpi)
            Using g As Graphics = Graphics.FromImage(bmp), barBrush As New SolidBrush(ForeColor), textBrush As New SolidBrush(TextFontColor)
                g.Clear(BackColor)
                For x As Integer = 0 To bars.Width - 1
                    If bars(x, 0) Then g.FillRectangle(barBrush, left + x * moduleWidth, top, moduleWidth, barHeight)
                Next
                If _showText Then
                    Dim sf As New StringFormat With {.Alignment = StringAlignment.Center}
                    g.DrawString(_dataToEncode, Font, textBrush, New RectangleF(0, top + barHeight + toPixels(TextMarginCM), bmp.Width, fontHeight), sf)
                End If
            End Using
            Return bmp
        End Function
    End Class

End Namespace
