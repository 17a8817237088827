Imports <xmlns:r="http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition">
Namespace Global.DordaFen
Partial Public Class AgingAnalysisFrm
    Inherits System.Windows.Forms.Form

    ' Columns that carry currency totals.

    ' The figures behind the grid on screen, read by the bill drill-down.
    ' The report's filter summary, reused as the drill-down's heading.
    ' The report's bill lines, searched by ledger id.
    ' Captions of the aging periods.

    Private Sub TrackBtn_Click(sender As Object, e As EventArgs) Handles TrackBtn.Click
        ShowBillTracking(LedgerHeadTblDataGridView.CurrentRow)
    End Sub

    ' Drill in where the user clicked: a total column's cell narrows the bills to
    ' that column's aging period; any other cell shows all of them.
    Private Sub LedgerHeadTblDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerHeadTblDataGridView.CellDoubleClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        Dim field As String = LedgerHeadTblDataGridView.Columns(e.ColumnIndex).DataPropertyName
        ShowBillTracking(LedgerHeadTblDataGridView.Rows(e.RowIndex), field)
    End Sub

    ' Show one entity's bills on the tracking tab. The optional field names the
    ' clicked cell's total column and its aging period narrows the list to that
    ' period. Reads straight from the generated report figures, so the bills
    ' always agree with the report.
    Private Sub ShowBillTracking(gridRow As DataGridViewRow, Optional ByVal field As String = Nothing)
        ' Also rejects the grid's new-row placeholder and hidden rows.
        If generatedBills Is Nothing OrElse gridRow Is Nothing OrElse gridRow.IsNewRow OrElse Not gridRow.Visible Then
            MessageBox.Show(Me, "Generate the report and select a customer or supplier to view its bills.", "Statement of Account", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim rowView As DataRowView = TryCast(gridRow.DataBoundItem, DataRowView)
        ' A row that isn't bound to a DataRowView is ignored without a message.
        If rowView Is Nothing Then Return

        Dim ledgerId As Integer = CInt(rowView("LedID"))
        Dim isSupplier As Boolean = String.Equals(Convert.ToString(rowView("LedLedgerType")).Trim(), "Supplier", StringComparison.OrdinalIgnoreCase)

        ' The aging period of the clicked total column; the first total column
        ' and any other cell cover all aging periods.
        Dim bandIndex As Integer = Array.IndexOf(totalFields, field) - 1
        ' Worked example: a field at index 3 of totalFields gives bandIndex 2 and
        ' agingBandLabels(2). A Nothing or unknown field gives -1 - 1 = -2, which lists all bills.
        ' The label must equal the bills' AgingBand text exactly for the filter below to match.
        Dim scope As String = If(bandIndex >= 0, agingBandLabels(bandIndex), "All aging periods")

        ' Working copy for the tracking grid, with the report's columns.
        Dim bills As DataTable = generatedBills.Table.Clone()
        bills.ExtendedProperties("LedgerName") = CStr(rowView("LedName"))
        bills.ExtendedProperties("AgingScope") = scope
        bills.ExtendedProperties("IsSupplier") = isSupplier

        ' The matching report bills by date and entry, filtered to the clicked period.
        Dim orderedBills As IOrderedEnumerable(Of DataRowView) = generatedBills.FindRows(ledgerId).OrderBy(Function(line As DataRowView) CDate(line("LedDate"))).ThenBy(Function(line As DataRowView) CInt(line("EntryID")))
        For Each line As DataRowView In orderedBills
            If bandIndex < 0 OrElse CStr(line("AgingBand")) = scope Then bills.ImportRow(line.Row)
        Next

        ' Total outstanding of the listed bills.
        Dim billsTotal As Decimal = 0D
        For Each billLine As DataRow In bills.Rows
            billsTotal += CDec(billLine("LedBalanceAmt"))
            ' Bills aged 180 days or more are marked as such.
            If CInt(billLine("AgeDays")) >= 180 Then billLine("AgingBand") = CStr(billLine("AgingBand")) + " (180+)"
        Next

        ' Match the grid's amount formatting.
        Dim amountFormat As String = LedgerHeadTblDataGridView.Columns.Cast(Of DataGridViewColumn)().First(Function(column As DataGridViewColumn) column.DataPropertyName = "LedStatementBalance").DefaultCellStyle.Format

        TrackingGrid.AutoGenerateColumns = False
        ' The columns are built on the first call only. Later calls reuse them and change only
        ' visibility and the data source.
        If TrackingGrid.Columns.Count = 0 Then
            AddTrackingColumn("LedVoucherName", "Voucher name", 110)
            AddTrackingColumn("LedBranch", "Branch", 115)
            AddTrackingColumn("LedDate", "Date", 90, "d")
            AddTrackingColumn("LedVoucherNumber", "Voucher no.", 80)
            ' Debit and credit share one caption. Only one of them is visible at a time, so the
            ' grid shows a single "Bill Amount" header.
            AddTrackingColumn("LedDr", BillAmountCaption, 95, amountFormat, True)
            AddTrackingColumn("LedCr", BillAmountCaption, 95, amountFormat, True)
            AddTrackingColumn("LedSettledAmt", "Settled amount", 105, amountFormat, True)
            AddTrackingColumn("LedBalanceAmt", "Outstanding", 105, amountFormat, True)
            AddTrackingColumn("LedStatus", "Status", 100)
            AddTrackingColumn("LedChqNo", "Reference", 160)
            AddTrackingColumn("AgeDays", "Days", 65)
            ' The column is looked up by Name, which AddTrackingColumn sets to the field, so this
            ' must come after that call.
            TrackingGrid.Columns("AgeDays").ToolTipText = "Calendar days from the voucher date to the report's As of date."
            AddTrackingColumn("AgingBand", "Aging period", 145)
        End If
        ' Display only the column that applies - debit for receivables, credit for payables.
        TrackingGrid.Columns("LedDr").Visible = Not isSupplier
        TrackingGrid.Columns("LedCr").Visible = isSupplier
        TrackingGrid.DataSource = bills

        ' This assumes generatedReportAsOf has a value whenever generatedBills does. The guard
        ' above checks only the bills.
        TrackingHeading.Text = $"Statement of Account  |  {CStr(rowView("LedName"))}{Environment.NewLine}{generatedReportFilters}  |  As of {generatedReportAsOf.Value.ToString("dd MMM yyyy")}  |  {scope}"
        ' One line reads "1 bill line"; zero or several read "bill lines".
        TrackingTotal.Text = $"{bills.Rows.Count} bill line{If(bills.Rows.Count = 1, "", "s")}   |   Total outstanding: {billsTotal.ToString(amountFormat)}"
        TabControl1.SelectedTab = TabPage3
    End Sub

    Private Sub AddTrackingColumn(ByVal field As String, ByVal caption As String, ByVal width As Integer, Optional ByVal format As String = "", Optional ByVal amount As Boolean = False)
        ' Name and DataPropertyName are both the field, so columns can be found by field name.
        ' NotSortable keeps the date-then-entry order.
        Dim column As New DataGridViewTextBoxColumn With {
            .Name = field,
            .DataPropertyName = field,
            .HeaderText = caption,
            .Width = width,
            .SortMode = DataGridViewColumnSortMode.NotSortable
        }
        column.DefaultCellStyle.Format = format
        If amount Then column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        TrackingGrid.Columns.Add(column)
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        TabControl1.SelectedTab = TabPage1
    End Sub

    ' ---- Report layout --------------------------------------------------------

    ' A <TablixRow> holding one cell per column of `rows`. The header row shows the
    ' given captions, the detail row the bound fields, the total row a Sum() for the
    ' amount columns and the row label otherwise.
    Private Function ReportTableRow(ByVal rows As DataTable, ByVal headers As String(), ByVal kind As String) As XElement
        Dim cells As XElement = <r:TablixCells/>
        For i As Integer = 0 To rows.Columns.Count - 1
            Dim column As String = rows.Columns(i).ColumnName
            ' Only Decimal columns count as amounts. Integer columns such as a day count are not
            ' summed and stay left-aligned.
            Dim isNumeric As Boolean = rows.Columns(i).DataType Is GetType(Decimal)

            ' Detail presentation by default; header and total rows override it.
            Dim value As String = "=Fields!" & column & ".Value"
            ' Even-numbered rows are tinted and odd rows are white. Header and total rows replace
            ' this below.
            Dim background As String = "=IIF(RowNumber(Nothing) Mod 2 = 0, ""#F2F7F8"", ""White"")"
            Dim color As String = "#172B36"
            If kind = "Header" Then
                ' headers is read by column position, so it needs at least one caption per column.
                value = headers(i) : background = "#084C50" : color = "White"
            ElseIf kind = "Total" Then
                ' "TOTAL" appears in the second column only when that column is not an amount. The
                ' first column stays blank.
                value = If(isNumeric, "=Sum(Fields!" & column & ".Value)", If(i = 1, "TOTAL", String.Empty))
                background = "#DCEDED" : color = "#084C50"
            End If

            ' Prefixing with the row kind keeps textbox names distinct across the header, detail
            ' and total rows. Header and total text is always bold; detail text is bold only for
            ' the two balance columns.
            Dim cell As XElement = ReportText(kind & column, value, If(isNumeric AndAlso Not (kind = "Header"), "8pt", "8.5pt"), color, kind <> "Detail" OrElse column = "LedStatementBalance" OrElse column = "LedBalanceAmt", If(isNumeric, "Right", If(i = 0, "Center", "Left")), False)
            ' Every cell gets its background and a light line on the bottom.
            cell.<r:Style>.Single().Add(<r:BackgroundColor><%= background %></r:BackgroundColor>,
                                        <r:BottomBorder>
                                            <r:Color>#D9E3E5</r:Color>
                                            <r:Style>Solid</r:Style>
                                            <r:Width>0.5pt</r:Width>
                                        </r:BottomBorder>)

            ' Amount cells take the report's amount format, detail date cells a short date.
            If isNumeric AndAlso Not (kind = "Header") Then
                ' The report must define an AmountFormat parameter for this expression to resolve.
                cell.<r:Paragraphs>.<r:Paragraph>.<r:TextRuns>.<r:TextRun>.<r:Style>.Single().Add(<r:Format>=Parameters!AmountFormat.Value</r:Format>)
            ElseIf kind = "Detail" AndAlso rows.Columns(i).DataType Is GetType(Date) Then
                cell.<r:Paragraphs>.<r:Paragraph>.<r:TextRuns>.<r:TextRun>.<r:Style>.Single().Add(<r:Format>d</r:Format>)
            End If

            cells.Add(<r:TablixCell>
                          <r:CellContents><%= cell %></r:CellContents>
                      </r:TablixCell>)
        Next

        Return <r:TablixRow>
                   <r:Height><%= If(kind = "Detail", "0.27in", "0.34in") %></r:Height>
                   <%= cells %>
               </r:TablixRow>
    End Function

    ' Places a report item by adding its Top, Left, Height and Width.
    Private Function PositionReportItem(ByVal item As XElement, ByVal left As String, ByVal top As String, ByVal width As String, ByVal height As String) As XElement
        ' The parameters come in left, top, width, height order, but the elements are written as
        ' Top, Left, Height, Width.
        item.Add(<r:Top><%= top %></r:Top>,
                 <r:Left><%= left %></r:Left>,
                 <r:Height><%= height %></r:Height>,
                 <r:Width><%= width %></r:Width>)
        Return item
    End Function

    ' A <Textbox> with the given name and a single text run in the given font size,
    ' colour, weight and alignment; compact drops the vertical padding.
    Private Function ReportText(ByVal name As String, ByVal value As String, ByVal fontSize As String, ByVal color As String, ByVal bold As Boolean, Optional ByVal alignment As String = "Left", Optional ByVal compact As Boolean = False) As XElement
        Return <r:Textbox Name=<%= name %>>
                   <r:CanGrow>true</r:CanGrow>
                   <r:KeepTogether>true</r:KeepTogether>
                   <r:Paragraphs>
                       <r:Paragraph>
                           <r:TextRuns>
                               <r:TextRun>
                                   <r:Value><%= value %></r:Value>
                                   <r:Style>
                                       <r:FontFamily>Segoe UI</r:FontFamily>
                                       <r:FontSize><%= fontSize %></r:FontSize>
                                       <r:FontWeight><%= If(bold, "Bold", "Normal") %></r:FontWeight>
                                       <r:Color><%= color %></r:Color>
                                   </r:Style>
                               </r:TextRun>
                           </r:TextRuns>
                           <r:Style>
                               <r:TextAlign><%= alignment %></r:TextAlign>
                           </r:Style>
                       </r:Paragraph>
                   </r:Paragraphs>
                   <r:Style>
                       <r:VerticalAlign><%= If(compact, "Top", "Middle") %></r:VerticalAlign>
                       <r:PaddingLeft>4pt</r:PaddingLeft>
                       <r:PaddingRight>4pt</r:PaddingRight>
                       <r:PaddingTop><%= If(compact, "0pt", "3pt") %></r:PaddingTop>
                       <r:PaddingBottom><%= If(compact, "0pt", "3pt") %></r:PaddingBottom>
                   </r:Style>
               </r:Textbox>
    End Function

End Class
End Namespace
