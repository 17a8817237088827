' Draws the dashboard's rounded metric cards, the paged daily net-sales column chart and the
' top-ten item ranking, and defines the data classes and session checks used by statement exports
' and branch-scoped queries. RenderSummaryVisuals is the entry point. It stores the report, works
' out the chart's value range and best day, then calls UpdateChartPage and UpdateRankingSize,
' which invalidate the canvases so their Paint handlers draw from the shared visualReport,
' chartLow, chartHigh and chartOffset fields. Paging, resizing and clicks change chartOffset or
' selectedSaleDate and then go back through UpdateChartPage. The money and query helpers call
' CheckDashboardSession before anything else, so a changed login user, branch or connection raises
' UnauthorizedAccessException before any SQL parameter is built.
Imports System.Globalization
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D

Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form

#Region " Visual Theme And Cards "

    ' These colours are used by every card so the dashboard keeps one consistent look.

    ' One summary fills the visual area.

    Private Sub PaintCard(sender As Object, e As PaintEventArgs) _
        Handles NetCard.Paint, PaymentNetCard.Paint,
                SalesCard.Paint, PaymentSalesCard.Paint,
                ReturnsCard.Paint, PaymentReturnsCard.Paint,
                ChartCard.Paint, RankingCard.Paint, PaymentPanel.Paint

        ' Every card handled here is a Panel, so the cast holds for all the listed senders. The
        ' bounds are one pixel smaller than the client area so the outline pen stays inside the
        ' visible region.
        Dim surface = DirectCast(sender, Panel)
        Dim bounds = New Rectangle(0, 0, surface.ClientSize.Width - 1, surface.ClientSize.Height - 1)

        ' Cards that are still being laid out can be zero or one pixel wide. Skipping them avoids
        ' building a rounded path on an empty rectangle.
        If bounds.Width < 2 OrElse bounds.Height < 2 Then Return

        ' The two net cards get the filled gradient and the light icon. The sales and returns
        ' cards get only an outline and an accent-coloured icon.
        Dim primaryMetric = surface Is NetCard OrElse surface Is PaymentNetCard
        Dim secondaryMetric = surface Is SalesCard OrElse surface Is PaymentSalesCard
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        ' The same 12-pixel radius is used by ResizeCard for the Region, so the fill or outline
        ' follows the clipped edge.
        Using border As GraphicsPath = RoundedPath(bounds, 12)
            If primaryMetric Then
                Using wash = New LinearGradientBrush(bounds,
                        Color.FromArgb(65, 12, 42),
                        Color.FromArgb(111, 32, 75), 18.0F)
                    e.Graphics.FillPath(wash, border)
                End Using
            Else
                Using outline = New Pen(plotLine)
                    e.Graphics.DrawPath(outline, border)
                End Using
            End If
        End Using

        If primaryMetric OrElse secondaryMetric OrElse surface Is ReturnsCard OrElse surface Is PaymentReturnsCard Then
            ' The icon is anchored 39 pixels from the right edge and 24 from the top. Each icon is
            ' about 19 pixels wide, so it stays clear of the rounded corner.
            Dim iconRight As Integer = bounds.Right - 39
            Dim iconTop As Integer = 24
            Using icon = New Pen(If(primaryMetric, Color.FromArgb(225, 184, 207), plotAccent), 1.8F)
                icon.LineJoin = LineJoin.Round
                If primaryMetric Then
                    ' The net-card icon is a slip: a closed outline whose bottom edge zig-zags in
                    ' 4-pixel steps, with three text lines drawn at 5, 10 and 15 pixels down.
                    e.Graphics.DrawLines(icon,
                                         New Point() {New Point(iconRight, iconTop),
                                                                     New Point(iconRight + 19, iconTop),
                                                                     New Point(iconRight + 19, iconTop + 25),
                                                                     New Point(iconRight + 15, iconTop + 22),
                                                                     New Point(iconRight + 11, iconTop + 25),
                                                                     New Point(iconRight + 7, iconTop + 22),
                                                                     New Point(iconRight + 3, iconTop + 25),
                                                                     New Point(iconRight, iconTop + 22),
                                                                     New Point(iconRight, iconTop)})
                    For rowNumber = 1 To 3
                        e.Graphics.DrawLine(icon, iconRight + 4, iconTop + (5 * rowNumber),
                                            iconRight + 15, iconTop + (5 * rowNumber))
                    Next rowNumber
                ElseIf secondaryMetric Then
                    ' The sales-card icon is a rising line ending in an arrowhead at the top-right
                    ' corner, made from two short strokes.
                    e.Graphics.DrawLines(icon,
                                         New Point() {New Point(iconRight, iconTop + 13),
                                                                     New Point(iconRight + 6, iconTop + 7),
                                                                     New Point(iconRight + 11, iconTop + 10),
                                                                     New Point(iconRight + 18, iconTop + 2)})
                    e.Graphics.DrawLine(icon, iconRight + 12, iconTop + 2, iconRight + 18, iconTop + 2)
                    e.Graphics.DrawLine(icon, iconRight + 18, iconTop + 2, iconRight + 18, iconTop + 8)
                Else
                    ' Any other card in this branch is a returns card. Its icon is a left-pointing
                    ' arrow with a half-circle arc drawn from -90 to +90 degrees, which makes a
                    ' turn-back shape.
                    e.Graphics.DrawLines(icon,
                                         New Point() {New Point(iconRight + 6, iconTop + 2),
                                                                     New Point(iconRight + 1, iconTop + 7),
                                                                     New Point(iconRight + 6, iconTop + 12)})
                    e.Graphics.DrawLine(icon, iconRight + 2, iconTop + 7, iconRight + 11, iconTop + 7)
                    e.Graphics.DrawArc(icon, iconRight + 6, iconTop + 7, 12, 12, -90, 180)
                End If
            End Using
        End If
    End Sub

    Private Sub ResizeCard(sender As Object, e As EventArgs) Handles NetCard.SizeChanged,
        PaymentNetCard.SizeChanged, SalesCard.SizeChanged, PaymentSalesCard.SizeChanged,
        ReturnsCard.SizeChanged, PaymentReturnsCard.SizeChanged,
        ChartCard.SizeChanged,
        RankingCard.SizeChanged, PaymentPanel.SizeChanged

        ' Reshapes the card's Region to the rounded path so the corners are clipped as well as
        ' painted.
        Dim card As Panel = DirectCast(sender, Panel)

        ' A Region built from a degenerate path would hide the whole card, so tiny sizes keep
        ' their previous region.
        If card.Width < 2 OrElse card.Height < 2 Then Return

        Using newBorder As GraphicsPath = RoundedPath(card.ClientRectangle, 12)
            ' The old Region is kept until the new one is assigned, then disposed, so the card is
            ' never left without a region while it still uses the old one.
            Dim oldBorder = card.Region
            card.Region = New Region(newBorder)
            If oldBorder IsNot Nothing Then oldBorder.Dispose()
        End Using

        ' The icon position and gradient depend on the size, so the whole card is repainted.
        card.Invalidate()

    End Sub

#End Region

#Region " Sales Visuals "

    ''' <summary>
    ''' Resets the selection and paging for a new report. When the report has days, it also fixes
    ''' the value range and the page that shows the best day.
    ''' </summary>
    Private Sub RenderSummaryVisuals(report As SummaryData, startDay As Date, endDay As Date)
        visualReport = report
        visualStart = startDay.Date
        visualEnd = endDay.Date
        selectedSaleDate = Nothing
        chartOffset = 0

        If report IsNot Nothing AndAlso report.Days.Count > 0 Then
            ' Orders by total descending, then by date ascending, so on a tie the earliest date
            ' counts as the best day.
            Dim bestSale = (From day In report.Days Order By day.Value Descending, day.Key).First()

            bestSaleDate = bestSale.Key

            ' Both limits are pulled to include zero, so columns always grow from a zero line
            ' inside the plot. For example, totals from -200 to 800 give a range of -200..800, and
            ' totals of 50..800 give 0..800.
            chartLow = Math.Min(0D, report.Days.Values.Min())
            chartHigh = Math.Max(0D, bestSale.Value)

            ' When every day totals zero, both limits are zero. Raising the high limit to 1 keeps
            ' ChartY from dividing by zero.
            If chartHigh = chartLow Then chartHigh = 1D
            ' Opens the chart on the page that contains the best day. With a page size of 14 and
            ' the best day 19 days after the start, 19 \ 14 = 1, so the offset is 14.
            chartOffset = ((bestSaleDate - visualStart).Days \ ChartPageSize()) * ChartPageSize()

        End If

        UpdateChartPage()
        ' A new report starts the ranking list scrolled to the top.
        RankingCanvas.AutoScrollPosition = Point.Empty
        UpdateRankingSize()

    End Sub

    Private Function ChartPageSize() As Integer

        ' Each day column needs at least 45 pixels or three font heights, whichever is larger. The
        ' result is clamped to 1..31. Example: a 700-pixel canvas with a 60-pixel margin and a
        ' 15-pixel font gives 640 \ 45 = 14 days per page.
        Return Math.Max(1, Math.Min(31, (ChartCanvas.ClientSize.Width - ChartLeftMargin()) \ Math.Max(45, ChartCanvas.Font.Height * 3)))

    End Function

    Private Function ChartLeftMargin() As Integer

        ' The vertical axis stays on one line, even with a long number.
        If visualReport Is Nothing OrElse visualReport.Days.Count = 0 Then Return 50

        ' Measures the widest of the top and bottom axis labels, since those are the longest
        ' numbers on the axis.
        Dim axisWidth As Integer = Math.Max(
            TextRenderer.MeasureText(ChartNumber(chartHigh), ChartCanvas.Font).Width,
            TextRenderer.MeasureText(ChartNumber(chartLow), ChartCanvas.Font).Width)

        ' Adds 8 pixels of gap to the label width, but never uses more than a third of the canvas
        ' width (or 45 pixels, if that is larger). Example: a 600-pixel canvas with a 40-pixel
        ' label gives min(200, 48) = 48.
        Return Math.Min(Math.Max(45, ChartCanvas.ClientSize.Width \ 3), axisWidth + 8)

    End Function

    ''' <summary>
    ''' Shortens large values with a suffix so axis and column labels stay narrow. For example,
    ''' 2,500,000 is passed to MoneyNumber as 2.5 and gets "m", and 4,200 becomes 4.2 with "k". The
    ''' absolute value is tested, so negative totals shorten the same way.
    ''' </summary>
    Private Function ChartNumber(value As Decimal) As String

        If Math.Abs(value) >= 1000000D Then Return MoneyNumber(value / 1000000D) & "m"
        If Math.Abs(value) >= 1000D Then Return MoneyNumber(value / 1000D) & "k"
        Return MoneyNumber(value)

    End Function

    Private Function ChartDayCount() As Integer

        ' Counts every calendar day in the requested range, both ends included, not just the days
        ' in the report. Days with no entry are drawn as zero.
        Return If(visualReport Is Nothing OrElse visualReport.Days.Count = 0, 0, (visualEnd - visualStart).Days + 1)

    End Function

    Private Sub UpdateChartPage()

        ' Paint and resize events can arrive before the designer has created these controls, so
        ' the method does nothing until they exist.
        If BestDayLabel Is Nothing OrElse PreviousDaysButton Is Nothing OrElse NextDaysButton Is Nothing Then Return

        Dim dayCount As Integer = ChartDayCount()
        Dim daysShown As Integer = ChartPageSize()
        ' The last page starts at the largest multiple of the page size below the day count. For
        ' example, 31 days with 14 per page gives 30 \ 14 = 2, so the last offset is 28.
        Dim lastOffset As Integer = If(dayCount > 0, ((dayCount - 1) \ daysShown) * daysShown, 0)

        ' Snaps the offset down to a page boundary and clamps it to 0..lastOffset. This lets
        ' MoveChartPage step past either end and lets a resize change the page size. For example,
        ' offset 14 becomes 10 when the page shrinks to 10 days.
        chartOffset = Math.Min(lastOffset, Math.Max(0, (chartOffset \ daysShown) * daysShown))

        ' The paging buttons appear only when the range is longer than one page. They are disabled
        ' at the first and last page.
        PreviousDaysButton.Visible = dayCount > daysShown
        NextDaysButton.Visible = dayCount > daysShown
        PreviousDaysButton.Enabled = chartOffset > 0
        NextDaysButton.Enabled = chartOffset < lastOffset

        If dayCount = 0 Then
            BestDayLabel.Text = String.Empty
        ElseIf selectedSaleDate.HasValue Then
            Dim selectedTotal As Decimal
            ' TryGetValue leaves the total at zero for a clicked day that has no entry, so such a
            ' day shows a zero amount.
            visualReport.Days.TryGetValue(selectedSaleDate.Value, selectedTotal)
            BestDayLabel.Text = selectedSaleDate.Value.ToString("ddd, d MMM yyyy") & " · " & MoneyAmount(selectedTotal)
        Else
            ' The best day was taken from report.Days, so the direct lookup finds its key whenever
            ' dayCount is above zero.
            BestDayLabel.Text = "Best net sales day: " & bestSaleDate.ToString("ddd, d MMM yyyy") & " · " & MoneyAmount(visualReport.Days(bestSaleDate))
        End If

        ChartCanvas.Invalidate()

    End Sub

    Private Sub MoveChartPage(sender As Object, e As EventArgs) Handles PreviousDaysButton.Click, NextDaysButton.Click

        ' Changing page clears any clicked day, so the label goes back to the best day.
        selectedSaleDate = Nothing
        ' Moves one full page either way. UpdateChartPage clamps the result, so a click at the
        ' edge cannot leave the valid range.
        chartOffset += If(sender Is PreviousDaysButton, -1, 1) * ChartPageSize()
        UpdateChartPage()

    End Sub

    Private Sub ChartSizeChanged(sender As Object, e As EventArgs) Handles ChartCanvas.Resize

        ' The page size depends on the canvas width, so a resize re-snaps the offset and repaints.
        If visualReport IsNot Nothing Then UpdateChartPage()

    End Sub

    Private Function ChartPlotArea() As Rectangle

        ' Keep the axis number and both date labels on one line.
        Dim lineHeight As Integer = ChartCanvas.Font.Height
        ' The left edge comes from the measured axis labels, so the plot moves right when the
        ' numbers get wider.
        Dim leftEdge As Integer = ChartLeftMargin()
        ' One text line plus 5 pixels is kept above the plot for the total label above the tallest
        ' column.
        Dim topEdge As Integer = lineHeight + 5

        ' The bottom keeps two text lines plus 9 pixels for the weekday and date labels, which
        ' take 3 + h + (h + 2) pixels. Both sizes are clamped at zero so a very small canvas gives
        ' an empty rectangle rather than a negative one.
        Return New Rectangle(leftEdge, topEdge,
                            Math.Max(0, ChartCanvas.ClientSize.Width - leftEdge - 4),
                            Math.Max(0, ChartCanvas.ClientSize.Height - topEdge - lineHeight * 2 - 9))

    End Function

    Private Sub SelectChartDay(sender As Object, e As MouseEventArgs) Handles ChartCanvas.MouseClick

        ' The last page can hold fewer days than a full page, so the hit test divides the plot by
        ' the days actually drawn.
        Dim visibleDays As Integer = Math.Min(ChartPageSize(), ChartDayCount() - chartOffset)
        Dim plot = ChartPlotArea()

        ' Right clicks, empty pages and clicks on the axis or labels outside the plot do not
        ' change the selection.
        If e.Button <> MouseButtons.Left OrElse visibleDays <= 0 OrElse Not plot.Contains(e.Location) Then Return

        ' Maps the x position to a column using the same equal widths that DrawDailySales uses.
        ' Example: a 700-pixel plot with 14 days and a click 120 pixels in gives 120 × 14 / 700 =
        ' 2.4, which floors to slot 2. Contains excludes the right edge, so the index stays below
        ' visibleDays.
        Dim selectedIndex As Integer = CInt(Math.Floor((e.X - plot.Left) * visibleDays / plot.Width))

        selectedSaleDate = visualStart.AddDays(chartOffset + selectedIndex)
        UpdateChartPage()

    End Sub

    Private Shared Sub PlotText(canvas As Graphics, caption As String,
                                typeface As Font, bounds As Rectangle,
                                color As Color, alignment As TextFormatFlags)

        ' TextRenderer is skipped for empty rectangles, which appear when a card is squeezed very
        ' small.
        If bounds.Width < 1 OrElse bounds.Height < 1 Then Return

        ' NoPrefix makes an ampersand in an item name draw as-is. EndEllipsis cuts text that is
        ' too long with "..." instead of letting it overflow its cell.
        TextRenderer.DrawText(canvas, caption, typeface, bounds, color,
                             alignment Or TextFormatFlags.NoPadding Or
                             TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis)

    End Sub

    Private Function ChartY(value As Decimal, area As Rectangle) As Integer
        ' Scales linearly so that chartLow lands on area.Bottom and chartHigh lands on area.Top.
        ' Example: with a range of -200..800 and a 300-pixel plot, zero sits (0 + 200) × 300 /
        ' 1000 = 60 pixels above the bottom. RenderSummaryVisuals keeps the divisor nonzero.
        Return area.Bottom - CInt(Math.Round((CDbl(value) - CDbl(chartLow)) * area.Height /
                                             (CDbl(chartHigh) - CDbl(chartLow))))
    End Function

    Private Sub DrawDailySales(sender As Object, e As PaintEventArgs) Handles ChartCanvas.Paint

        ' Nothing is drawn before the first report is rendered.
        If visualReport Is Nothing Then Return

        Dim canvas = e.Graphics
        Dim typeface = ChartCanvas.Font
        Dim textAlignment = TextFormatFlags.HorizontalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.VerticalCenter
        ' On the last page this is smaller than the page size. It is zero or less when the report
        ' has no days.
        Dim daysVisible As Integer = Math.Min(ChartPageSize(), ChartDayCount() - chartOffset)

        ' A simple message stays in view when nothing fits on the screen.
        If daysVisible <= 0 Then
            PlotText(canvas, "No sales or returns for this period and branch.", typeface,
                    ChartCanvas.ClientRectangle, plotMuted, textAlignment)
            Return
        End If

        Dim plot = ChartPlotArea()
        ' The canvas can be too short for the plot once the label bands are reserved, and then
        ' nothing is drawn.
        If plot.Width < 1 OrElse plot.Height < 1 Then Return

        Dim referenceLevel As Decimal
        If chartLow < 0D AndAlso chartHigh > 0D Then
            ' When the range crosses zero, the middle line is zero.
            referenceLevel = 0D
        Else
            ' When the range does not cross zero, one limit is already zero, so the middle line is
            ' the halfway value. Each limit is halved first so large totals are not added
            ' together.
            referenceLevel = chartLow / 2D + chartHigh / 2D
        End If

        ' The zero line is where every column starts, whether it rises for sales or falls for net
        ' returns.
        Dim zeroY = ChartY(0D, plot)
        ' Fractional column widths are kept as a Double and rounded per edge, so columns fill the
        ' plot exactly with no gap at the right end.
        Dim columnWidth As Double = plot.Width / daysVisible

        Using gridLine = New Pen(plotLine)
            Using paleColumn = New SolidBrush(BlendColors(ChartCanvas.BackColor, plotAccent, 0.6))
                Using strongColumn = New SolidBrush(plotAccent)
                    Using totalLabel = New Font(typeface, FontStyle.Bold)
                        ' The axis stays simple: highest, middle, and lowest values.
                        For Each axisValue In {chartHigh, referenceLevel, chartLow}
                            ' Each gridline gets its axis label right-aligned in the margin and
                            ' centred on the line.
                            Dim y = ChartY(axisValue, plot)

                            canvas.DrawLine(gridLine, plot.Left, y, plot.Right, y)
                            PlotText(canvas, ChartNumber(axisValue), typeface,
                                     New Rectangle(0, y - typeface.Height \ 2,
                                                   plot.Left - 4, typeface.Height + 2),
                                     plotMuted, TextFormatFlags.Right Or
                                                TextFormatFlags.SingleLine Or
                                                TextFormatFlags.VerticalCenter)
                        Next

                        For slot = 0 To daysVisible - 1
                            ' Walks the calendar days of the current page. A day missing from the
                            ' report keeps a total of zero.
                            Dim selectedDay = visualStart.AddDays(chartOffset + slot)
                            Dim saleTotal As Decimal = 0D
                            visualReport.Days.TryGetValue(selectedDay, saleTotal)

                            Dim left = CInt(Math.Round(plot.Left + slot * columnWidth))
                            Dim right = CInt(Math.Round(plot.Left + (slot + 1) * columnWidth))
                            ' The gap on each side is 16% of the column width, with at least 2
                            ' pixels. This keeps neighbouring bars apart when columns are narrow.
                            Dim inset As Integer = Math.Max(2, CInt(Math.Round(columnWidth * 0.16)))
                            Dim valueY = ChartY(saleTotal, plot)
                            ' The rectangle spans from the value to the zero line in either
                            ' direction. Its width and height are at least 1 pixel, so a zero day
                            ' still shows a hairline bar.
                            Dim columnArea = New Rectangle(left + inset, Math.Min(valueY, zeroY),
                                                           Math.Max(1, right - left - 2 * inset),
                                                           Math.Max(1, Math.Abs(valueY - zeroY)))

                            ' Only the best day uses the strong accent. A clicked day changes the
                            ' label text, not the column colour.
                            canvas.FillRectangle(If(selectedDay = bestSaleDate, strongColumn, paleColumn),
                                                 columnArea)

                            ' Negative totals place their label below the zero line.
                            Dim labelY As Integer
                            If saleTotal < 0D Then
                                ' A negative label sits just under the bar's end but is held at
                                ' least one line above the plot bottom. If that limit pushes it
                                ' above valueY, it sits on the bar, so the next line switches to
                                ' the background colour to stay readable.
                                labelY = Math.Min(plot.Bottom - typeface.Height, valueY + 1)
                            Else
                                labelY = valueY - typeface.Height - 2
                            End If
                            Dim valueColor = If(saleTotal < 0D AndAlso labelY < valueY, ChartCanvas.BackColor, plotInk)
                            PlotText(canvas, ChartNumber(saleTotal), totalLabel,
                                     New Rectangle(left, labelY, right - left, typeface.Height + 1),
                                     valueColor, textAlignment)
                            ' Weekday and short date go in the two label lines that ChartPlotArea
                            ' reserved under the plot.
                            PlotText(canvas, selectedDay.ToString("ddd"), totalLabel,
                                     New Rectangle(left, plot.Bottom + 3, right - left, typeface.Height),
                                     plotInk, textAlignment)
                            PlotText(canvas, selectedDay.ToString("d MMM"), typeface,
                                     New Rectangle(left, plot.Bottom + 3 + typeface.Height,
                                                   right - left, typeface.Height + 2),
                                     plotMuted, textAlignment)
                        Next
                    End Using
                End Using
            End Using
        End Using

    End Sub

#End Region

#Region " Ranking Visuals "

    Private Function RankRowHeight() As Integer

        ' Each row needs room for a name that can wrap to two lines, plus the progress bar, with
        ' at least 52 pixels.
        Return Math.Max(52, RankingCanvas.Font.Height * 3 + 9)

    End Function

    Private Sub UpdateRankingSize()

        ' At most ten items are ranked, so the scroll height covers at most ten rows.
        Dim itemCount As Integer = If(visualReport Is Nothing, 0, Math.Min(10, visualReport.Items.Count))
        ' Only a minimum height is set, so the canvas scrolls vertically and never horizontally.
        RankingCanvas.AutoScrollMinSize = New Size(0, itemCount * RankRowHeight())
        RankingCanvas.Invalidate()

    End Sub

    Private Sub RankingSizeChanged(sender As Object, e As EventArgs) _
                                   Handles RankingCanvas.Resize, RankingCanvas.FontChanged

        If visualReport IsNot Nothing Then UpdateRankingSize()

    End Sub

    Private Sub RankingScrolled(sender As Object, e As ScrollEventArgs) Handles RankingCanvas.Scroll
        ' Row positions come from AutoScrollPosition, so the canvas is repainted after each
        ' scroll.
        RankingCanvas.Invalidate()
    End Sub

    Private Sub DrawRankedItems(sender As Object, e As PaintEventArgs) Handles RankingCanvas.Paint

        If visualReport Is Nothing Then Return

        Dim canvas = e.Graphics
        Dim typeface = RankingCanvas.Font
        Dim textAlignment = TextFormatFlags.HorizontalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.VerticalCenter

        Dim rankedItems = visualReport.Items

        If rankedItems.Count = 0 Then
            PlotText(canvas, "No items sold for this period and branch.", typeface,
                    RankingCanvas.ClientRectangle, plotMuted, textAlignment)
            Return
        End If

        Dim rowHeight As Integer = RankRowHeight()
        Dim badgeSize As Integer = Math.Max(22, typeface.Height + 9)
        Dim cardWidth As Integer = RankingCanvas.ClientSize.Width
        ' The bars are scaled to the largest quantity among all items, including any beyond the
        ' first ten.
        Dim largestQuantity = (From item In rankedItems Select item.Value).Max()

        ' Use two brightness levels from the accent colour.
        Using primaryColor = New SolidBrush(plotAccent)
            Using paleColor = New SolidBrush(BlendColors(RankingCanvas.BackColor, plotAccent, 0.09))
                Using mutedColor = New SolidBrush(plotLine), dividerColor = New Pen(plotLine)


                    Using boldTypeface = New Font(typeface, FontStyle.Bold)

                        canvas.SmoothingMode = SmoothingMode.AntiAlias

                        ' Rows are drawn in the order the items are stored, with the first item
                        ' shown as rank 1.
                        For rank = 0 To Math.Min(10, rankedItems.Count) - 1
                            ' Only draw rows visible now so scrolling stays smooth.
                            Dim rowY = RankingCanvas.AutoScrollPosition.Y + rank * rowHeight
                            ' AutoScrollPosition.Y is zero or negative, so rows move up as the
                            ' list scrolls. Rows fully outside the clip rectangle are skipped.
                            If rowY + rowHeight < e.ClipRectangle.Top OrElse rowY > e.ClipRectangle.Bottom Then Continue For

                            Dim item = rankedItems(rank)
                            ' Shows up to four decimals for fractional quantities and hides
                            ' trailing zeros, using the current culture's grouping. For example,
                            ' 1234.5 shows as 1,234.5 in a culture with comma grouping.
                            Dim quantity = item.Value.ToString("#,0.####", CultureInfo.CurrentCulture)
                            ' The quantity column is at least 36 pixels and grows with the number.
                            ' The name and bar take the rest, so a long quantity narrows the
                            ' label.
                            Dim quantityWidth As Integer = Math.Max(36,
                                TextRenderer.MeasureText(quantity, boldTypeface).Width + 3)
                            Dim labelLeft As Integer = badgeSize + 10
                            Dim labelWidth As Integer = cardWidth - labelLeft - quantityWidth - 12
                            ' The badge is centred vertically in the row, 1 pixel from the left
                            ' edge.
                            Dim badgeArea = New Rectangle(1, rowY + (rowHeight - badgeSize) \ 2,
                                                          badgeSize, badgeSize)

                            ' The number badge keeps the rank clear without adding another card.
                            canvas.FillEllipse(paleColor, badgeArea)
                            PlotText(canvas, (rank + 1).ToString(), boldTypeface, badgeArea, plotAccent, textAlignment)
                            ' The name may wrap within the top of the row. The bottom 16 pixels
                            ' are left for the bar and the divider.
                            PlotText(canvas, item.Key, boldTypeface,
                                     New Rectangle(labelLeft, rowY + 2, labelWidth, rowHeight - 16),
                                     plotInk, TextFormatFlags.TextBoxControl Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
                            ' The quantity sits in the upper half of the row with "Qty" under it,
                            ' both right-aligned 3 pixels from the edge.
                            PlotText(canvas, quantity, boldTypeface,
                                     New Rectangle(cardWidth - quantityWidth, rowY + 5, quantityWidth - 3, rowHeight \ 2),
                                     plotInk, TextFormatFlags.Bottom Or TextFormatFlags.Right Or
                                              TextFormatFlags.SingleLine)
                            PlotText(canvas, "Qty", typeface,
                                     New Rectangle(cardWidth - quantityWidth, rowY + rowHeight \ 2 + 5,
                                                   quantityWidth - 3, typeface.Height + 2),
                                     plotMuted, TextFormatFlags.Right Or TextFormatFlags.SingleLine)

                            ' On a very narrow canvas the label width can drop to zero or below,
                            ' and then the bar track is skipped.
                            If labelWidth > 0 Then
                                canvas.FillRectangle(mutedColor,
                                                     labelLeft, rowY + rowHeight - 11,
                                                     labelWidth, 5)
                                ' The fraction is the item's share of the largest quantity,
                                ' floored at zero so negative quantities draw no bar. Example: 20
                                ' of a largest 80 on a 200-pixel track gives 50 pixels.
                                Dim rankingFraction As Double = If(largestQuantity > 0D,
                                                                   Math.Max(0.0, CDbl(item.Value / largestQuantity)), 0.0)

                                ' Small positive returns can round to zero. Keep any bar drawn visible.
                                If rankingFraction > 0 Then
                                    ' Any positive share gets at least one pixel, even when
                                    ' rounding would give zero.
                                    canvas.FillRectangle(primaryColor,
                                                         labelLeft, rowY + rowHeight - 11,
                                                         Math.Max(1, CInt(Math.Round(labelWidth * rankingFraction))), 5)
                                End If
                            End If

                            ' The divider lies on the last pixel row of each row so neighbouring
                            ' rows do not overlap.
                            canvas.DrawLine(dividerColor, 1, rowY + rowHeight - 1, cardWidth - 1, rowY + rowHeight - 1)

                        Next

                    End Using
                End Using
            End Using


        End Using


    End Sub

#End Region

#Region " Statement Exports "

    ''' <summary>
    ''' Takes a snapshot of the login user, branch, branch-switch permission and connection text
    ''' when it is created. Later export steps can then check that the ERP session has not changed
    ''' in the meantime.
    ''' </summary>
    Private Class StatementChoices
        Public ReadOnly Branches As New List(Of String)
        Public ReadOnly Employees As New List(Of String)
        Public ReadOnly BranchIds As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly LoginBranch As String = MdiMainFrm.branchlbl.Text.Trim()
        Public ReadOnly MaySwitch As Boolean = MdiMainFrm.branchlbl.Enabled
        Public ReadOnly UserName As String = MdiMainFrm.UserLBL.Text
        Public ReadOnly ConnectionString As String = Form1.DTConText.Text
        ''' <summary>
        ''' Pairs the company currency symbol with its decimal places, which DashboardPlaces parses
        ''' and range-checks.
        ''' </summary>
        Public ReadOnly DefaultMoney As Tuple(Of String, Integer) =
            Tuple.Create(MdiMainFrm.ComSymbolTextBox.Text.Trim(),
                         DashboardPlaces(MdiMainFrm.ComDesimalPlsTextBox.Text))

        Public Sub CheckCurrent()
            ' A blank user counts as no session. Any difference from the live MdiMainFrm and Form1
            ' values stops the export.
            If String.IsNullOrWhiteSpace(UserName) OrElse UserName <> MdiMainFrm.UserLBL.Text OrElse
               LoginBranch <> MdiMainFrm.branchlbl.Text.Trim() OrElse
               MaySwitch <> MdiMainFrm.branchlbl.Enabled OrElse
               ConnectionString <> Form1.DTConText.Text Then
                Throw New UnauthorizedAccessException(
                    "Your ERP session has changed. Reload the statement.")
            End If
        End Sub

    End Class

    Private Class StatementBill
        Public BillDate As Date
        Public Voucher, Number, Branch, Reference, Status As String
        Public Amount, Settled, Outstanding As Decimal
        Public Days As Integer
        Public ReadOnly Property Band As Integer
            Get
                ' Ages go into five 30-day bands: 0 up to 30 days, then 31 to 60, 61 to 90, 91 to
                ' 120, and above 120. Zero or negative ages fall in band 0.
                Select Case Days
                    Case <= 30 : Return 0
                    Case <= 60 : Return 1
                    Case <= 90 : Return 2
                    Case <= 120 : Return 3
                    Case Else : Return 4
                End Select
            End Get
        End Property

        Public ReadOnly Property AgeLabel As String
            Get
                ' Band 4 covers everything above 120 days. The suffix only marks bills 180 days or
                ' older, so a 150-day bill has no suffix and a 200-day bill has one.
                Return StatementBandNames(Band) & If(Days >= 180, " (180+)", "")
            End Get
        End Property
    End Class

    Private Class StatementAccount
        Public Id As Integer
        Public Name, Employee As String
        Public Balance As Decimal
        ''' <summary>
        ''' Five totals, indexed by StatementBill.Band.
        ''' </summary>
        Public ReadOnly Bands(4) As Decimal
        Public ReadOnly Bills As New List(Of StatementBill)
    End Class

    Private Class StatementReport
        Public CompanyName, CompanyAddress, MoneySymbol, NumberPattern As String
        Public Accounts As List(Of StatementAccount)
    End Class

    Private Class StatementOutput
        Public Headings() As String
        Public Table As New DataTable()
        Public Totals() As Object
        Public Widths() As Integer
        Public AmountFormat As String
    End Class

    Private Class BranchChoice
        Public Property Name As String
        Public Overrides Function ToString() As String
            ' A branch choice with no name means every branch. This matches the Nothing branch
            ' name that DashboardMoney and DashboardBranchQuery treat as the all-branches request.
            Return If(Name Is Nothing, "All branches", Name)
        End Function
    End Class

    Private Class SummaryData
        Public Sales, Returns As Decimal
        ''' <summary>
        ''' Daily net totals keyed by date and kept in date order. RenderSummaryVisuals takes the
        ''' chart range and the best day from here.
        ''' </summary>
        Public ReadOnly Days As New SortedDictionary(Of Date, Decimal)
        ''' <summary>
        ''' Item name and quantity pairs. The ranking draws them in list order and shows the first
        ''' ten.
        ''' </summary>
        Public ReadOnly Items As New List(Of KeyValuePair(Of String, Decimal))
    End Class

    Partial Private Class PaymentRow
        Public Kind, Account As String
        Public Transactions As Long
        Public Sales, Returns As Decimal
    End Class

    Private Sub CheckStatementSession()

        ' Export steps must not run before a statement has been loaded and its session snapshot
        ' taken.
        If loadedStatementSession Is Nothing Then
            Throw New UnauthorizedAccessException("Load the statement again.")
        End If

        loadedStatementSession.CheckCurrent()

    End Sub

    Private Shared Function DashboardPlaces(value As String) As Integer

        ' Accepts a numeric-format string such as "N2" or a bare "2". The leading N is removed
        ' regardless of case before parsing.
        Dim text As String = value.Trim()

        If text.StartsWith("N", StringComparison.OrdinalIgnoreCase) Then
            text = text.Substring(1)
        End If

        Dim section As Integer

        ' 28 is the largest number of decimal places a Decimal can hold, so larger values are
        ' rejected along with negatives and text that is not a number.
        If Integer.TryParse(text, section) AndAlso section >= 0 AndAlso section <= 28 Then
            Return section
        End If

        ' Invalid saved data falls back to two decimal places.
        Return 2

    End Function

#End Region

#Region " Statement Branches "

#Region " Branch Selection Data "

    ' These branches scope every SQL statement.

    Private Sub CheckDashboardSession()

        ' Refuse queries once the login user, branch, or database has changed.
        If branchIds.Count = 0 OrElse sessionUser <> MdiMainFrm.UserLBL.Text OrElse
            sessionBranch <> loginBranchLabel.Text.Trim() OrElse
            sessionConnection <> Form1.DTConText.Text OrElse
            (DashboardMaySelectAll AndAlso Not loginBranchLabel.Enabled) Then
            ' This also fails when the dashboard allowed all branches but the login's branch label
            ' has since been disabled.
            Throw New UnauthorizedAccessException(
                "Your ERP session has changed. Reopen the dashboard.")
        End If

    End Sub

    Private Function DashboardMoney(branchName As String) As Tuple(Of String, Integer)

        CheckDashboardSession()

        ' A single branch cannot mix currencies. The all-branches label is shown
        ' only when the branch currencies agree.
        Dim branchesToCheck As IEnumerable(Of String)

        ' A Nothing branch means all branches only when the user may select all. Otherwise it
        ' falls back to the session's own branch.
        If branchName Is Nothing AndAlso DashboardMaySelectAll Then
            branchesToCheck = branchIds.Keys
        Else
            Dim branch As String = (If(branchName, sessionBranch)).Trim()
            ' Unknown or inactive branch names are rejected, so a caller cannot reach a branch
            ' outside branchIds.
            If Not branchIds.ContainsKey(branch) Then

                Throw New UnauthorizedAccessException(
                    "Choose an active branch available to your account.")
            End If
            branchesToCheck = {branch}
        End If

        Dim money As Tuple(Of String, Integer) = Nothing
        For Each branch In branchesToCheck
            ' Names are trimmed before lookup. A branch with no stored format, or one whose symbol
            ' differs from one already seen, stops the request.
            Dim branchMoney = branchFormats(branch.Trim())
            If branchMoney Is Nothing OrElse
               (money IsNot Nothing AndAlso Not String.Equals(money.Item1, branchMoney.Item1, StringComparison.Ordinal)) Then
                Throw New DashboardConfigurationException(
                    "Choose one branch with a single currency, or check the company currency settings.")
            End If

            ' In all-branches mode, keep the most precise currency precision.
            ' Repeated values never reduce the precision.
            If money Is Nothing OrElse branchMoney.Item2 > money.Item2 Then money = branchMoney
        Next

        Return money
    End Function

    Private Function DashboardCurrency(branchName As String) As String
        Return DashboardMoney(branchName).Item1
    End Function

    Private Function DashboardNumberFormat(branchName As String) As String
        ' Builds a .NET numeric format such as "N3" from the chosen precision.
        Return "N" & CStr(DashboardMoney(branchName).Item2)
    End Function

    Private Function DashboardBranchQuery(command As SqlCommand,
                                          branchName As String,
                                          startDay As Date, endDay As Date) As String
        ' Date and branch checks run before anything is added to the command, so a bad request
        ' adds no parameters.
        CheckDashboardSession()

        ' Put every request value in the query command, including branch selection and dates.
        If endDay.Date < startDay.Date OrElse endDay.Date = Date.MaxValue.Date Then
            Throw New ArgumentException("Choose a valid date range.")
        End If
        command.Parameters.Add("@Start", SqlDbType.Date).Value = startDay.Date
        ' The end bound is the day after the last chosen date. A query filtering with >= @Start
        ' and < @EndExclusive then covers the whole last day, including times after midnight.
        command.Parameters.Add("@EndExclusive", SqlDbType.Date).Value = endDay.Date.AddDays(1)

        Dim branchValues As IEnumerable(Of Integer)

        If branchName Is Nothing AndAlso DashboardMaySelectAll Then
            branchValues = branchIds.Values
        Else
            Dim branchValue As Integer
            ' The branch is named by the caller or falls back to the session branch. Its ID must
            ' come from branchIds, so only IDs from that dictionary reach the query.
            If Not branchIds.TryGetValue((If(branchName, sessionBranch)).Trim(), branchValue) Then
                Throw New UnauthorizedAccessException(
                    "Choose an active branch available to your account.")
            End If
            branchValues = {branchValue}
        End If

        Dim tokens = New List(Of String)()
        For Each branchValue In branchValues
            ' Each branch ID becomes its own numbered parameter (@Branch0, @Branch1 and so on), so
            ' the IN list contains only parameter names and never raw values.
            Dim token As String = "@Branch" & tokens.Count.ToString()
            command.Parameters.Add(token, SqlDbType.Int).Value = branchValue
            tokens.Add(token)
        Next

        ' Returns a subquery of enabled branch names for the chosen IDs. The caller combines it
        ' with its own SQL on the same command that now holds the parameters.
        Return "SELECT BranchName FROM BranchHeadTbl WHERE BranchIsEnable = 'Enable' " &
               "AND BranchID IN (" & String.Join(",", tokens) & ")"
    End Function

    ''' <summary>
    ''' A separate type lets callers tell a currency setup problem apart from the
    ''' UnauthorizedAccessException used for session and branch-access failures.
    ''' </summary>
    Private Class DashboardConfigurationException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

#End Region

#End Region

End Class
End Namespace
