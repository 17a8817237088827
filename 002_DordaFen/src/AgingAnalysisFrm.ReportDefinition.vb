' Builds a client-side report definition (RDLC XML) as a string from a DataTable and switches
' between an aging-analysis layout and a statement-of-account layout by the table's name. Dataset
' fields come from the table's columns, and the report declares string parameters that the caller
' must fill in. The header band holds an optional embedded logo, a company block, a title and a
' right-hand summary box, all placed with ReportText and PositionReportItem. Below it sit a
' three-row tablix built by ReportTableRow and a page footer. The data source name and the dataset
' name are fixed inside the XML, so the host must bind rows under rows.TableName.
Imports System.Net.Mail
Imports System.Globalization
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Imaging
Imports System.IO
Imports System.IO.Compression
Imports <xmlns:r="http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition">
Imports <xmlns:rd="http://schemas.microsoft.com/SQLServer/reporting/reportdesigner">

Namespace Global.DordaFen
Partial Public Class AgingAnalysisFrm
    Inherits Form

    ''' <summary>
    ''' Returns the full report XML. Every size is written as an inch string such as "0.95in", and
    ''' the layout assumes a printable width of 10.7in.
    ''' </summary>
    Private Function CreateReportDefinition(rows As DataTable) As String
        ' The statement layout is chosen only when the table is named exactly "StatementRows". Any
        ' other name produces the aging layout.
        Dim statementReport As Boolean = rows.TableName = "StatementRows"
        Dim fields As XElement = <r:Fields/>
        ' Each column becomes a Field whose name equals the column name. That means expressions
        ' such as Fields!LedBalanceAmt.Value in the total only resolve if the table really has
        ' that column.
        For Each column As DataColumn In rows.Columns
            fields.Add(<r:Field Name=<%= column.ColumnName %>>
                           <r:DataField><%= column.ColumnName %></r:DataField>
                           <rd:TypeName><%= column.DataType.FullName %></rd:TypeName>
                       </r:Field>)
        Next

        Dim parameters As XElement = <r:ReportParameters/>
        ' All parameters are declared as blank-allowed strings: six for aging and eight for
        ' statements. The host must supply each one it uses, including AmountFormat, which is
        ' passed to Format as a format string.
        Dim parameterNames As New List(Of String) From {
            "CompanyName", "CompanyAddress", "AsOfCaption", "FilterCaption",
            "AmountFormat", "GeneratedCaption"
        }
        If statementReport Then
            parameterNames.AddRange({"LedgerCaption", "ScopeCaption"})
        End If
        For Each parameterName As String In parameterNames
            parameters.Add(<r:ReportParameter Name=<%= parameterName %>>
                               <r:DataType>String</r:DataType>
                               <r:AllowBlank>true</r:AllowBlank>
                               <r:Prompt><%= parameterName %></r:Prompt>
                           </r:ReportParameter>)
        Next

        ' Widths and headers are parallel arrays. Both layouts add up to 10.7in, for example 0.35
        ' + 2.25 + 1.2 + 6 × 1.15 = 10.7, which matches the tablix and body width and fits inside
        ' 11.69in minus 0.9in of margins.
        Dim widths As String() = {"0.35in", "2.25in", "1.2in", "1.15in", "1.15in",
                                  "1.15in", "1.15in", "1.15in", "1.15in"}
        Dim headers As String() = {"#", "Ledger / party", "Employee", "Balance", "0-30 days",
                                   "31-60 days", "61-90 days", "91-120 days", "Over 120 days"}
        If statementReport Then
            widths = {"0.85in", "1.45in", "2.15in", "1.25in", "1.15in",
                      "1.35in", "1.00in", "1.50in"}
            headers = {"Date", "Voucher / no.", "Branch / reference", BillAmountCaption, "Settled",
                       "Outstanding", "Status", "Days / aging period"}
        End If

        Dim tablixColumns As XElement = <r:TablixColumns/>
        Dim tablixColumnMembers As XElement = <r:TablixMembers/>
        ' One body column and one column-hierarchy member are emitted per width, so the two counts
        ' stay equal as the tablix requires. Changing widths without changing headers would
        ' desynchronise the header row.
        For Each width As String In widths
            tablixColumns.Add(<r:TablixColumn>
                                  <r:Width><%= width %></r:Width>
                              </r:TablixColumn>)
            tablixColumnMembers.Add(<r:TablixMember/>)
        Next

        Dim reportItems As XElement = <r:ReportItems/>
        Dim logoLeft As String = "0in"
        Dim logoWidth As String = "4in"
        Dim embeddedImages As XElement = <r:EmbeddedImages/>
        ' The picture box image is copied into a new Bitmap and re-encoded as PNG, so whatever
        ' format it was loaded in, the report embeds base64 PNG data.
        If ComLogoPictureBox.Image IsNot Nothing Then
            Using logo As New Bitmap(ComLogoPictureBox.Image)
                Using stream As New MemoryStream()
                    logo.Save(stream, ImageFormat.Png)
                    embeddedImages.Add(<r:EmbeddedImage Name="CompanyLogo">
                                           <r:MIMEType>image/png</r:MIMEType>
                                           <r:ImageData><%= Convert.ToBase64String(stream.ToArray()) %></r:ImageData>
                                       </r:EmbeddedImage>)
                End Using
            End Using
            reportItems.Add(<r:Image Name="CompanyLogo">
                                <r:Source>Embedded</r:Source>
                                <r:Value>CompanyLogo</r:Value>
                                <r:Sizing>FitProportional</r:Sizing>
                                <r:Top>0in</r:Top>
                                <r:Left>0in</r:Left>
                                <r:Height>0.8in</r:Height>
                                <r:Width>0.8in</r:Width>
                            </r:Image>)
            ' With a logo of 0.8in at the left edge, the company block moves to 0.95in and narrows
            ' to 3.05in, so its right edge stays at 4in either way.
            logoLeft = "0.95in"
            logoWidth = "3.05in"
        End If

        ' The header band is 0.8in tall with a logo and 0.2in without. The tablix starts 5 mm
        ' (5/25.4in) lower, for example about 0.997in with a logo.
        Dim ledgerHeight As Decimal = If(embeddedImages.HasElements, 0.8D, 0.2D)
        Dim titleTop As Decimal = ledgerHeight + 5D / 25.4D
        ' Invariant culture keeps the decimal point, because a comma culture would write "0,8in",
        ' which is not a valid RDL size.
        Dim ledgerHeightText As String = ledgerHeight.ToString(CultureInfo.InvariantCulture) & "in"

        Dim ledgerNameItem As XElement = ReportText("CompanyName",
            "=Parameters!CompanyName.Value", "14pt", "#084C50", True, "Left", False)
        ' The address paragraphs are moved into the name textbox, so both render as one
        ' top-aligned box without vertical padding. The address item itself is never added to the
        ' report.
        ledgerNameItem.<r:Paragraphs>.<r:Paragraph>.Single().Add(<r:SpaceAfter>3pt</r:SpaceAfter>)
        Dim ledgerAddressItem As XElement = ReportText("CompanyAddress",
            "=Parameters!CompanyAddress.Value", "9pt", "#52666E", False, "Left", False)
        ledgerNameItem.<r:Paragraphs>.Single().Add(ledgerAddressItem.<r:Paragraphs>.<r:Paragraph>)
        ledgerNameItem.<r:Style>.<r:VerticalAlign>.Single().Value = "Top"
        ledgerNameItem.<r:Style>.<r:PaddingTop>.Single().Value = "0pt"
        ledgerNameItem.<r:Style>.<r:PaddingBottom>.Single().Value = "0pt"
        reportItems.Add(PositionReportItem(ledgerNameItem, logoLeft, "0in", logoWidth, ledgerHeightText))

        ' The title spans 4.10in to 6.60in and the summary box spans 6.70in to 10.70in, so the
        ' three header boxes sit side by side without overlapping the 4in company block.
        Dim titleItem As XElement = ReportText("ReportTitle",
            If(statementReport, "Statement of Account", "AGING ANALYSIS"),
            If(statementReport, "16pt", "18pt"), "#084C50", True, "Center", True)
        titleItem.<r:Paragraphs>.<r:Paragraph>.Single().Add(<r:SpaceAfter>2pt</r:SpaceAfter>)
        Dim periodItem As XElement = ReportText("AsOf",
            "=Parameters!AsOfCaption.Value", "11pt", "#172B36", True, "Center", False)
        titleItem.<r:Paragraphs>.Single().Add(periodItem.<r:Paragraphs>.<r:Paragraph>)
        reportItems.Add(PositionReportItem(titleItem, "4.10in", "0in", "2.50in",
            ledgerHeightText))
        Dim filtersItem As XElement = ReportText("Filters",
            If(statementReport, "=Parameters!LedgerCaption.Value", "=Parameters!FilterCaption.Value"),
            If(statementReport, "11pt", "9pt"), "#084C50", True, "Right", True)
        filtersItem.<r:Paragraphs>.<r:Paragraph>.Single().Add(<r:SpaceAfter>2pt</r:SpaceAfter>)
        ' Statements show the ledger caption as the bold first line and the filter caption
        ' underneath. The aging report shows only the filter caption there.
        If statementReport Then
            Dim statementFilters As XElement = ReportText("StatementFilters",
                "=Parameters!FilterCaption.Value", "8pt", "#52666E", False, "Right", False)
            filtersItem.<r:Paragraphs>.Single().Add(statementFilters.<r:Paragraphs>.<r:Paragraph>)
        End If
        Dim statusItem As XElement = ReportText("Status",
            If(statementReport, "=""Non-settled balances  |  "" & Parameters!ScopeCaption.Value",
               "Non-settled balances"), "8pt", "#52666E", False, "Right", False)
        filtersItem.<r:Paragraphs>.Single().Add(statusItem.<r:Paragraphs>.<r:Paragraph>)
        ' The row count is fixed into literal text when the definition is built. A one-row
        ' statement reads "1 bill line", and the text does not follow later changes to the data.
        Dim rowCount As String = rows.Rows.Count.ToString() &
            If(statementReport,
               If(rows.Rows.Count = 1, " bill line", " bill lines"),
               " accounts with a balance")
        Dim accountCount As XElement = ReportText("AccountCount", rowCount,
            "10pt", "#52666E", False, "Right", False)
        filtersItem.<r:Paragraphs>.Single().Add(accountCount.<r:Paragraphs>.<r:Paragraph>)
        Dim balanceColumnName As String = If(statementReport,
            "LedBalanceAmt", "LedStatementBalance")
        ' The expression is evaluated at render time within the dataset scope named after the
        ' table. For a table "T" in the aging layout it reads ="TOTAL BALANCE   " &
        ' Format(IIF(CountRows("T") = 0, CDec(0), Sum(Fields!LedStatementBalance.Value, "T")),
        ' Parameters!AmountFormat.Value), so an empty dataset shows a formatted zero.
        Dim totalBalanceValue As String = String.Format(
            "=""{0}   "" & Format(IIF(CountRows(""{1}"") = 0, CDec(0), Sum(Fields!{2}.Value, ""{1}"")), Parameters!AmountFormat.Value)",
            If(statementReport, "TOTAL OUTSTANDING", "TOTAL BALANCE"), rows.TableName, balanceColumnName)
        Dim totalBalance As XElement = ReportText("TotalBalance",
            totalBalanceValue, "12pt", "#084C50", True, "Right", False)
        totalBalance.<r:Paragraphs>.<r:Paragraph>.Single().Add(<r:SpaceBefore>2pt</r:SpaceBefore>)
        filtersItem.<r:Paragraphs>.Single().Add(totalBalance.<r:Paragraphs>.<r:Paragraph>)
        reportItems.Add(PositionReportItem(filtersItem, "6.70in", "0in", "4in",
            ledgerHeightText))
        ' The rows are a header, a detail and a total. The header member repeats on every page and
        ' stays with the details. The details group has no group expression, so it renders one row
        ' per record, and the total stays with the rows before it.
        reportItems.Add(<r:Tablix Name="AgingTable">
                            <r:TablixBody>
                                <%= tablixColumns %>
                                <r:TablixRows>
                                    <%= ReportTableRow(rows, headers, "Header") %>
                                    <%= ReportTableRow(rows, headers, "Detail") %>
                                    <%= ReportTableRow(rows, headers, "Total") %>
                                </r:TablixRows>
                            </r:TablixBody>
                            <r:TablixColumnHierarchy>
                                <%= tablixColumnMembers %>
                            </r:TablixColumnHierarchy>
                            <r:TablixRowHierarchy>
                                <r:TablixMembers>
                                    <r:TablixMember>
                                        <r:KeepWithGroup>After</r:KeepWithGroup>
                                        <r:RepeatOnNewPage>true</r:RepeatOnNewPage>
                                    </r:TablixMember>
                                    <r:TablixMember>
                                        <r:Group Name="AgingDetails"/>
                                    </r:TablixMember>
                                    <r:TablixMember>
                                        <r:KeepWithGroup>Before</r:KeepWithGroup>
                                    </r:TablixMember>
                                </r:TablixMembers>
                            </r:TablixRowHierarchy>
                            <r:DataSetName><%= rows.TableName %></r:DataSetName>
                            <r:NoRowsMessage><%= If(statementReport,
                                                     "No bill lines match this statement.",
                                                     "No non-zero balances match the displayed filters.") %></r:NoRowsMessage>
                            <r:Top><%= titleTop %>in</r:Top>
                            <r:Left>0in</r:Left>
                            <r:Height>0.95in</r:Height>
                            <r:Width>10.7in</r:Width>
                            <r:KeepTogether>false</r:KeepTogether>
                            <r:Style>
                                <r:FontFamily>Segoe UI</r:FontFamily>
                                <r:FontSize>10pt</r:FontSize>
                                <r:Color>#52666E</r:Color>
                            </r:Style>
                        </r:Tablix>)

        ' The footer prints on every page. Globals!TotalPages can only be used in a page header or
        ' footer, which is why the page number lives here and not in the body.
        Dim pageFooterItems As XElement = <r:ReportItems/>
        pageFooterItems.Add(PositionReportItem(
            ReportText("Basis",
            "Aged by transaction date. Sales Return, Purchase Return and Journal excluded.",
            "7pt", "#52666E", False, "Left", False), "0in", "0in", "6.5in", "0.22in"))
        pageFooterItems.Add(PositionReportItem(
            ReportText("Printed", "=Parameters!GeneratedCaption.Value", "7pt", "#52666E", False, "Left", False),
            "0in", "0.22in", "6.5in", "0.2in"))
        pageFooterItems.Add(PositionReportItem(
            ReportText("PageNumber",
            "=""Page "" & Globals!PageNumber & "" of "" & Globals!TotalPages",
            "8pt", "#084C50", True, "Right", False), "8in", "0.1in", "2.7in", "0.25in"))

        ' The page is A4 landscape (11.69 × 8.27in). The data source uses the DataSet provider
        ' with an empty connection string, so rows must be handed in by the hosting viewer under
        ' the dataset name. Language falls back to en-US when the current culture name is empty,
        ' as it is for the invariant culture.
        Dim report As XElement =
            <r:Report>
                <r:Body>
                    <%= reportItems %>
                    <r:Height><%= titleTop + 0.95D %>in</r:Height>
                    <r:Style/>
                </r:Body>
                <r:Width>10.7in</r:Width>
                <r:Page>
                    <r:PageFooter>
                        <r:Height>0.45in</r:Height>
                        <r:PrintOnFirstPage>true</r:PrintOnFirstPage>
                        <r:PrintOnLastPage>true</r:PrintOnLastPage>
                        <%= pageFooterItems %>
                        <r:Style/>
                    </r:PageFooter>
                    <r:PageHeight>8.27in</r:PageHeight>
                    <r:PageWidth>11.69in</r:PageWidth>
                    <r:LeftMargin>0.45in</r:LeftMargin>
                    <r:RightMargin>0.45in</r:RightMargin>
                    <r:TopMargin>0.35in</r:TopMargin>
                    <r:BottomMargin>0.35in</r:BottomMargin>
                    <r:Style/>
                </r:Page>
                <r:DataSources>
                    <r:DataSource Name="AgingData">
                        <r:ConnectionProperties>
                            <r:DataProvider>System.Data.DataSet</r:DataProvider>
                            <r:ConnectString/>
                        </r:ConnectionProperties>
                    </r:DataSource>
                </r:DataSources>
                <r:DataSets>
                    <r:DataSet Name=<%= rows.TableName %>>
                        <r:Query>
                            <r:DataSourceName>AgingData</r:DataSourceName>
                            <r:CommandText/>
                        </r:Query>
                        <%= fields %>
                    </r:DataSet>
                </r:DataSets>
                <%= parameters %>
                <r:Language><%= If(String.IsNullOrEmpty(CultureInfo.CurrentCulture.Name),
                                    "en-US", CultureInfo.CurrentCulture.Name) %></r:Language>
                <r:ConsumeContainerWhitespace>true</r:ConsumeContainerWhitespace>
            </r:Report>
        ' The images element is only appended when it holds the logo, so a report without a logo
        ' carries no EmbeddedImages element.
        If embeddedImages.HasElements Then
            report.Add(embeddedImages)
        End If

        ' Serialisation writes the r and rd namespace declarations taken from the imported XML
        ' namespaces onto the root element.
        Return report.ToString()
    End Function

End Class
End Namespace
