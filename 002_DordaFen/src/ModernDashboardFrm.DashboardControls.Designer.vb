Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.DordaFen

    ''' <summary>
    ''' Dashboard's sales-by-payment donut.  One slice per payment kind, each in a
    ''' fixed colour, with a legend below naming each kind's amount and share.
    ''' </summary>
    <ToolboxItem(False)>
    Public NotInheritable Class DashboardPaymentPie
        Inherits Control

        Private Shared ReadOnly SliceColors() As Color = {
            Color.FromArgb(&H83, &H22, &H53),   ' Cash: plum
            Color.FromArgb(&H17, &H7E, &H85),   ' Credit: teal
            Color.FromArgb(&HC2, &H84, &H29)}   ' Check: amber

        Private ReadOnly shares(ModernDashboardFrm.PaymentKinds.Length - 1) As Double
        Private ReadOnly legendValues(ModernDashboardFrm.PaymentKinds.Length - 1) As String
        Private emptyCaption As String = "—"

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or
                ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
        End Sub

        ''' <summary>
        ''' Sets the sales split: each slice's share of the total, its formatted sum
        ''' on the legend below, and an accessible description that reads the whole
        ''' split at once.  A total of zero or any negative amount leaves an empty
        ''' ring with a caption.
        ''' </summary>
        Friend Sub SetSales(amounts As Decimal(), formatAmount As Func(Of Decimal, String))
            Dim total As Decimal = If(amounts Is Nothing, 0D, amounts.Sum())
            Dim hasNegative As Boolean = (amounts IsNot Nothing AndAlso amounts.Any(Function(amount As Decimal) amount < 0D))
            emptyCaption = If(amounts Is Nothing, "—", If(hasNegative, "Negative sales", "No sales"))

            For index As Integer = 0 To shares.Length - 1
                shares(index) = 0
                legendValues(index) = If(amounts Is Nothing, "—", formatAmount(amounts(index)))

                If total > 0D AndAlso Not hasNegative Then
                    shares(index) = CDbl(amounts(index) / total)
                    legendValues(index) &= "  ·  " & shares(index).ToString("0.#%", Globalization.CultureInfo.CurrentCulture)
                End If
            Next

            AccessibleDescription = String.Join(", ",
                ModernDashboardFrm.PaymentKinds.Select(Function(kind, index) kind & " " & legendValues(index)))
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)

            ' Everything sizes off the control's own display DPI, not the form's.
            Dim dpi As Single = e.Graphics.DpiY / 96.0F

            Dim gap As Integer = Math.Max(2, CInt(5 * dpi))
            Dim legendRowHeight As Integer = Font.Height + gap
            Dim legendTop As Integer = ClientSize.Height - shares.Length * legendRowHeight

            ' The ring: a square disc between the title strip and the legend.
            Dim side As Integer = Math.Min(ClientSize.Width - 2 * gap, legendTop - legendRowHeight - 3 * gap)
            If side <= 0 Then Return  ' control too small to draw.

            ' Title on its own strip across the top of the frame.
            Dim captionStrip As New Rectangle(0, 0, ClientSize.Width, legendRowHeight)
            Dim labelFlags As TextFormatFlags = TextFormatFlags.SingleLine Or TextFormatFlags.VerticalCenter Or
                                                TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
            Using boldFont As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, boldFont, captionStrip, ForeColor,
                    labelFlags Or TextFormatFlags.HorizontalCenter)
            End Using

            ' Donut
            Dim ring As New Rectangle((ClientSize.Width - side) \ 2, legendRowHeight + (legendTop - legendRowHeight - side) \ 2, side, side)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

            ' When no slice has a share, an outline and the empty caption draw
            ' instead; otherwise, each slice goes down clockwise from twelve.
            If shares.All(Function(share As Double) share = 0) Then
                Using ringPen As New Pen(Color.FromArgb(85, ForeColor), Math.Max(1.0F, dpi))
                    e.Graphics.DrawEllipse(ringPen, ring)
                End Using

                TextRenderer.DrawText(e.Graphics, emptyCaption, Font, ring, ForeColor,
                    labelFlags Or TextFormatFlags.HorizontalCenter)
            Else
                Dim startAngle As Single = -90.0F
                For slice As Integer = 0 To shares.Length - 1
                    If shares(slice) <= 0 Then Continue For

                    Dim sweep As Single = CSng(360.0 * shares(slice))
                    Using slot As New SolidBrush(SliceColors(slice))
                        If sweep >= 360.0F Then
                            e.Graphics.FillEllipse(slot, ring)
                        Else
                            e.Graphics.FillPie(slot, ring, startAngle, sweep)
                        End If
                    End Using

                    startAngle += sweep
                Next
            End If

            ' Legend: a swatch, the kind's name, and its value after it.  It is at
            ' most 320 pixels wide and centred, with the values starting in one
            ' column after the names.
            Dim legendWidth As Integer = Math.Min(ClientSize.Width, CInt(320 * dpi))
            Dim legendLeft As Integer = (ClientSize.Width - legendWidth) \ 2
            Dim swatchSize As Integer = Math.Max(5, CInt(9 * dpi))
            Dim numberColumn As Integer = legendLeft + swatchSize + gap + TextRenderer.MeasureText(e.Graphics, "Credit", Font).Width + gap

            For slice As Integer = 0 To shares.Length - 1
                Dim rowTop As Integer = legendTop + slice * legendRowHeight

                Using swatch As New SolidBrush(SliceColors(slice))
                    e.Graphics.FillEllipse(swatch, legendLeft, rowTop + (legendRowHeight - swatchSize) \ 2, swatchSize, swatchSize)
                End Using

                Dim wordStrip As Rectangle = Rectangle.FromLTRB(legendLeft + swatchSize + gap, rowTop, numberColumn, rowTop + legendRowHeight)
                TextRenderer.DrawText(e.Graphics, ModernDashboardFrm.PaymentKinds(slice), Font, wordStrip, ForeColor, labelFlags)

                Dim numberStrip As Rectangle = Rectangle.FromLTRB(numberColumn, rowTop, legendLeft + legendWidth, rowTop + legendRowHeight)
                TextRenderer.DrawText(e.Graphics, If(legendValues(slice), "—"), Font, numberStrip, ForeColor,
                    labelFlags Or TextFormatFlags.Right)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Dashboard's grid: a DataGridView whose header captions take the alignment
    ''' of their column's cells, which stock <c>DataGridView</c> does not do.
    ''' </summary>
    <ToolboxItem(False)>
    Public NotInheritable Class DashboardPaymentGrid
        Inherits DataGridView

        Private Sub MatchHeaderAlignment(sender As Object, e As DataGridViewColumnEventArgs) Handles Me.ColumnAdded, Me.ColumnDefaultCellStyleChanged
            e.Column.HeaderCell.Style.Alignment = e.Column.DefaultCellStyle.Alignment
        End Sub
    End Class

    ''' <summary>
    ''' Setup of dashboard tabs. Let's keep style but refresh appearance.
    ''' </summary>
    <ToolboxItem(False)>
    Public NotInheritable Class DashboardTabControl
        Inherits TabControl

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or
                ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
            DrawMode = TabDrawMode.OwnerDrawFixed
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            ' Paint the parent's colour behind the tabs.
            e.Graphics.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim backdrop As Color = If(Parent Is Nothing, BackColor, Parent.BackColor)
            Dim lightBackdrop As Boolean = (backdrop.R * 299 + backdrop.G * 587 + backdrop.B * 114 < 128000)

            ' Caption ink follows the backdrop's brightness.
            Dim captionInk As Color = If(lightBackdrop, Color.WhiteSmoke, ForeColor)
            ' Marks the open tab with a magenta underline.
            Dim activeBar As Color = If(lightBackdrop,
                Color.FromArgb(255, 218, 238), Color.FromArgb(88, 15, 55))

            ' One divider drawn across the top of the panel below tabs.
            If TabCount > 0 Then
                Dim divider As Integer = Math.Max(1, CInt(e.Graphics.DpiY / 72))
                Using softLine As New SolidBrush(Color.FromArgb(128, If(lightBackdrop, Color.White, Color.Black)))
                    e.Graphics.FillRectangle(softLine, 0, DisplayRectangle.Top - divider, ClientSize.Width, divider)
                End Using
            End If

            For tabIndex As Integer = 0 To TabCount - 1
                Dim band As Rectangle = GetTabRect(tabIndex)
                If Not e.ClipRectangle.IntersectsWith(band) Then Continue For

                TextRenderer.DrawText(e.Graphics, TabPages(tabIndex).Text, Font, band, captionInk,
                    TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or
                    TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)

                If tabIndex = SelectedIndex Then
                    Dim bar As Integer = Math.Max(2, CInt(e.Graphics.DpiY / 32))
                    Using underline As New SolidBrush(activeBar)
                        e.Graphics.FillRectangle(underline, band.Left, band.Bottom - bar, band.Width, bar)
                    End Using
                End If
            Next

            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            Invalidate()
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class

    ''' <summary>
    ''' Dashboard's filter combo.  The caption row and its drop list are drawn
    ''' here: the control repaints on selection, focus, drop-down and enabled
    ''' changes.
    ''' </summary>
    <ToolboxItem(False)>
    Public NotInheritable Class DashboardFilterComboBox
        Inherits ComboBox

        Private Const CaptionFlags As TextFormatFlags = TextFormatFlags.SingleLine Or
            TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Private Sub RefreshFace() Handles Me.SelectedIndexChanged, Me.GotFocus, Me.LostFocus,
            Me.DropDownClosed, Me.EnabledChanged
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)

            ' Caption row: the text's clip region ends where the drop button begins.
            Dim buttonRowWidth As Integer = Math.Min(ClientSize.Width, SystemInformation.VerticalScrollBarWidth)
            Dim captionStrip As New Rectangle(2, 1,
                Math.Max(0, ClientSize.Width - buttonRowWidth - 4),
                Math.Max(0, ClientSize.Height - 2))
            ' Mono's GetItemText throws for Nothing where .NET returns "", so an empty filter draws "".
            TextRenderer.DrawText(e.Graphics, If(SelectedItem Is Nothing, "", GetItemText(SelectedItem)), Font, captionStrip, ForeColor, CaptionFlags)

            ' Focus rectangle around the caption while focused and the list is closed.
            If Focused AndAlso ShowFocusCues AndAlso Not DroppedDown Then
                ControlPaint.DrawFocusRectangle(e.Graphics, captionStrip, ForeColor, BackColor)
            End If

            ' Draw the drop arrow in ForeColor, so it matches the caption and dims
            ' when the control is disabled.
            Dim arrowCenterX As Integer = ClientSize.Width - buttonRowWidth \ 2
            Dim arrowCenterY As Integer = ClientSize.Height \ 2
            Dim arrowStep As Integer = Math.Max(2, Font.Height \ 5)
            Dim arrow As Point() = {
                New Point(arrowCenterX - arrowStep, arrowCenterY - arrowStep \ 2),
                New Point(arrowCenterX + arrowStep, arrowCenterY - arrowStep \ 2),
               New Point(arrowCenterX, arrowCenterY + arrowStep - arrowStep \ 2)}
            Using arrowInk As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                e.Graphics.FillPolygon(arrowInk, arrow)
            End Using
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            ' The caption-edit cell takes the control colours; list rows take the
            ' highlight only while the list is open and the row is selected.
            Dim spotlight As Boolean = (e.State And DrawItemState.Selected) <> 0 AndAlso
                (e.State And DrawItemState.ComboBoxEdit) = 0 AndAlso DroppedDown
            Dim rowBackground As Color = If(spotlight, SystemColors.Highlight, BackColor)
            Dim rowForeground As Color = If(spotlight, SystemColors.HighlightText, ForeColor)
            Using rowSurface As New SolidBrush(rowBackground)
                e.Graphics.FillRectangle(rowSurface, e.Bounds)
            End Using

            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, rowForeground, CaptionFlags)
            End If

            If (e.State And DrawItemState.Focus) <> 0 AndAlso (e.State And DrawItemState.NoFocusRect) = 0 Then
                ControlPaint.DrawFocusRectangle(e.Graphics, e.Bounds, rowForeground, rowBackground)
            End If

            MyBase.OnDrawItem(e)
        End Sub
    End Class

End Namespace
