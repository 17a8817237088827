' Generates an RDLC report definition as XML text for a landscape A4 inventory value print. Build
' turns the DataTable's columns into dataset fields and lays out a nine-column table grouped by
' GroupNumber. Above the table sits a first-page header stacked from company, title, scope and
' selection parameters, and every page gets a footer. The small helpers E, Cm, TextBox,
' CompactTextBox and Position compose the elements, and TextHeight measures wrapped text so header
' rows can be stacked. The header height must be known before the table's Top is set, so the
' header is built first.
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits Form

End Class

Friend NotInheritable Class InventoryPrintDefinition
    ''' <summary>
    ''' Usable width in cm, 0.2cm under the 27.7cm between the 1cm margins; the nine column widths
    ''' also sum to exactly 27.5.
    ''' </summary>
    Private Const PageWidth As Double = 27.5
    Private Shared ReadOnly Ns As System.Xml.Linq.XNamespace = "http://schemas.microsoft.com/sqlserver/reporting/2008/01/reportdefinition"
    ''' <summary>
    ''' Designer namespace, used only for each field's TypeName and declared on the root as the rd
    ''' prefix.
    ''' </summary>
    Private Shared ReadOnly Rd As System.Xml.Linq.XNamespace = "http://schemas.microsoft.com/SQLServer/reporting/reportdesigner"

    ''' <summary>
    ''' Every element is created in the report-definition namespace; content may mix attributes,
    ''' strings, elements and sequences, as XElement accepts them all.
    ''' </summary>
    Private Shared Function E(ByVal name As String, ByVal ParamArray content() As Object) As System.Xml.Linq.XElement
        Return New System.Xml.Linq.XElement(Ns + name, content)
    End Function

    ''' <summary>
    ''' Invariant culture keeps a dot decimal under comma cultures, and the format drops trailing
    ''' zeros, e.g. 1.4 gives "1.4cm" and 2.0 gives "2cm".
    ''' </summary>
    Private Shared Function Cm(ByVal value As Double) As String
        Return value.ToString("0.###", CultureInfo.InvariantCulture) & "cm"
    End Function

    ''' <summary>
    ''' Builds an unpositioned, growable text box with one Segoe UI run, a thin bottom border and
    ''' 3pt padding; Position adds its geometry.
    ''' </summary>
    Private Shared Function TextBox(
        ByVal name As String,
        ByVal value As String,
        ByVal size As String,
        ByVal alignment As String,
        ByVal weight As String,
        ByVal color As String,
        ByVal background As String
    ) As System.Xml.Linq.XElement
        Return E("Textbox",
             New System.Xml.Linq.XAttribute("Name", name),
             E("CanGrow", "true"),
             E("KeepTogether", "true"),
             E("Paragraphs", E("Paragraph", E("TextRuns", E("TextRun", E("Value", value), E("Style", E("FontFamily", "Segoe UI"), E("FontSize", size), E("FontWeight", weight), E("Color", color)))), E("Style", E("TextAlign", alignment)))),
             E("Style", E("BottomBorder", E("Color", "#D9E3E3"), E("Style", "Solid"), E("Width", "0.5pt")), E("BackgroundColor", background), E("VerticalAlign", "Middle"), E("PaddingLeft", "3pt"), E("PaddingRight", "3pt"), E("PaddingTop", "3pt"), E("PaddingBottom", "3pt")))
    End Function

    ''' <summary>
    ''' Starts from the full TextBox and edits its Style subtree in place, so it depends on the
    ''' element names TextBox creates.
    ''' </summary>
    Private Shared Function CompactTextBox(
        ByVal name As String,
        ByVal value As String,
        ByVal size As String,
        ByVal alignment As String,
        ByVal weight As String,
        ByVal color As String
    ) As System.Xml.Linq.XElement
        Dim box = TextBox(name, value, size, alignment, weight, color, "White")
        Dim style = box.Element(Ns + "Style")
        ' The border has its own nested Style child; setting it to None hides the bottom rule.
        style.Element(Ns + "BottomBorder").Element(Ns + "Style").Value = "None"
        style.Element(Ns + "PaddingTop").Value = "0pt"
        style.Element(Ns + "PaddingBottom").Value = "0pt"
        Return box
    End Function

    ''' <summary>
    ''' Appends the four geometry elements; calling it twice on one box would add duplicates.
    ''' </summary>
    Private Shared Function Position(
        ByVal box As System.Xml.Linq.XElement,
        ByVal left As Double,
        ByVal top As Double,
        ByVal width As Double,
        ByVal height As Double
    ) As System.Xml.Linq.XElement
        box.Add(E("Top", Cm(top)),
                E("Left", Cm(left)),
                E("Height", Cm(height)),
                E("Width", Cm(width)))
        Return box
    End Function

    ''' <summary>
    ''' Returns the height in cm that text needs when wrapped to a width in cm at the given point
    ''' size.
    ''' </summary>
    Private Shared Function TextHeight(ByVal text As String, ByVal width As Double, ByVal points As Single) As Double
        ' Blank text measures as 0, which the company lines use to skip a row.
        If String.IsNullOrWhiteSpace(text) Then Return 0
        ' A 1x1 bitmap exists only to provide a Graphics for measuring and its DPI.
        Using bitmap As New System.Drawing.Bitmap(1, 1)
            Using measureGraphics = System.Drawing.Graphics.FromImage(bitmap)
                Using measureFont As New System.Drawing.Font("Segoe UI", points)
                    ' Width goes from cm to pixels as cm × DpiX / 2.54 after removing 0.22cm, near
                    ' the 6pt of side padding; the 10000-pixel height leaves wrapping unbounded.
                    Dim size = measureGraphics.MeasureString(text, measureFont, New System.Drawing.SizeF(CSng(Math.Max(0.1, width - 0.22) * measureGraphics.DpiX / 2.54), 10000))
                    ' Pixels go back to cm with a 0.08cm allowance and a 0.3cm floor; 19px at 96
                    ' DPI gives 19/96×2.54+0.08 ≈ 0.58cm.
                    Return Math.Max(0.3, size.Height / measureGraphics.DpiY * 2.54 + 0.08)
                End Using
            End Using
        End Using
    End Function

    ''' <summary>
    ''' parameters must hold CompanyName, CompanyAddress, CompanyTax, Scope and Selections, because
    ''' they are read by indexer; every key also becomes a report parameter.
    ''' </summary>
    Friend Shared Function Build(
        ByVal data As DataTable,
        ByVal parameters As Dictionary(Of String, String),
        ByVal logo() As Byte
    ) As String
        ' Each column becomes a dataset field, so the table must supply every field the
        ' expressions below name (GroupNumber, RowOrder, IsGrandTotal, IsPending, IsCostRow and
        ' the nine column fields).
        Dim fieldElements = From c As DataColumn In data.Columns
                            Select E("Field",
                                 New System.Xml.Linq.XAttribute("Name", c.ColumnName),
                                 E("DataField", c.ColumnName),
                                 New System.Xml.Linq.XElement(Rd + "TypeName", c.DataType.FullName))
        ' widths, labels and fields are parallel arrays indexed by column.
        Dim widths = New Double() {7.8, 2.5, 2, 2, 2, 3, 3, 3, 2.2}
        Dim labels = New String() {"Item / Code / Barcode", "Period", "In Qty", "Out Qty", "Net Qty", "In Value", "Out Value", "Net Value", "Cost / Unit"}
        Dim fields = New String() {"Identity", "Period", "QtyIn", "QtyOut", "QtyNet", "ValueIn", "ValueOut", "ValueNet", "UnitCost"}
        Dim headerCells = New List(Of System.Xml.Linq.XElement)()
        Dim bodyCells = New List(Of System.Xml.Linq.XElement)()
        ' Every Period value must convert with CStr; IsBalance is referenced only when an
        ' "Opening" row exists, otherwise the literal False stands in.
        Dim hasOpeningBalance = data.AsEnumerable().Any(Function(row) CStr(row("Period")) = "Opening")
        Dim balanceExpression = If(hasOpeningBalance, "Fields!IsBalance.Value", "False")
        ' Background priority is grand total, then pending, then balance, then alternating by
        ' group, e.g. GroupNumber 4 gives "#F8FAFA" and 5 gives White.
        Dim rowBackground = "=IIF(Fields!IsGrandTotal.Value, ""#FFF2CC"", IIF(Fields!IsPending.Value, ""#F0F4FA"", IIF(" & balanceExpression & ", ""#E7F2EF"", IIF(Fields!GroupNumber.Value Mod 2 = 0, ""#F8FAFA"", ""White""))))"
        Dim rowWeight = "=IIF(Fields!IsGrandTotal.Value Or " & balanceExpression & ", ""Bold"", ""Normal"")"

        For i = 0 To fields.Length - 1
            ' Columns 0–1 align left, 2–4 center and 5–8 right.
            Dim alignment = If(i < 2, "Left", If(i < 5, "Center", "Right"))
            headerCells.Add(E("TablixCell", E("CellContents", TextBox("Heading" & i, labels(i), "8.5pt", alignment, "Bold", "White", "#004040"))))
            Dim content = "=Fields!" & fields(i) & ".Value"
            ' Numeric columns show "-" for nothing, else N3, e.g. 1234.5 prints with three
            ' decimals.
            If i >= 2 Then content = "=IIF(IsNothing(Fields!" & fields(i) & ".Value), ""-"", Format(Fields!" & fields(i) & ".Value, ""N3""))"
            ' Cost per unit is blank unless the row is flagged as a cost row.
            If i = 8 Then content = "=IIF(Fields!IsCostRow.Value, IIF(IsNothing(Fields!UnitCost.Value), ""-"", Format(Fields!UnitCost.Value, ""N3"")), """")"
            ' Net Qty, Net Value and Cost / Unit are always bold; other columns follow the row
            ' weight.
            bodyCells.Add(E("TablixCell", E("CellContents", TextBox("Cell" & i, content, "8.5pt", alignment, If(i = 4 OrElse i = 7 OrElse i = 8, "Bold", rowWeight), "#183D3D", rowBackground))))
        Next

        ' The static header member repeats on each page and stays with the following group; detail
        ' rows nest in ItemGroup, sorted by RowOrder, with each group kept together. Top is
        ' replaced once the header height is known.
        Dim table = E("Tablix",
            New System.Xml.Linq.XAttribute("Name", "InventoryTable"),
            E("TablixBody",
              E("TablixColumns", From width In widths Select E("TablixColumn", E("Width", Cm(width)))),
              E("TablixRows",
                E("TablixRow", E("Height", "0.7cm"), E("TablixCells", headerCells)),
                E("TablixRow", E("Height", "0.6cm"), E("TablixCells", bodyCells)))),
            E("TablixColumnHierarchy",
              E("TablixMembers", From width In widths Select E("TablixMember"))),
            E("TablixRowHierarchy",
              E("TablixMembers",
                E("TablixMember",
                  E("KeepWithGroup", "After"),
                  E("RepeatOnNewPage", "true")),
                E("TablixMember",
                  E("Group", New System.Xml.Linq.XAttribute("Name", "ItemGroup"),
                    E("GroupExpressions", E("GroupExpression", "=Fields!GroupNumber.Value"))),
                  E("SortExpressions", E("SortExpression", E("Value", "=Fields!GroupNumber.Value"))),
                  E("TablixMembers",
                    E("TablixMember",
                      E("Group", New System.Xml.Linq.XAttribute("Name", "DetailRows")),
                      E("SortExpressions", E("SortExpression", E("Value", "=Fields!RowOrder.Value")))
                    )
                  ),
                  E("KeepTogether", "true")
                )
              )
            ),
            E("DataSetName", "InventoryPrint"),
            E("Top", "0.1cm"), E("Left", "0cm"), E("Height", "1.3cm"), E("Width", Cm(PageWidth)), E("Style"))

        ' headerTop is the running vertical offset in cm as header items stack downward.
        Dim headerItems As New List(Of System.Xml.Linq.XElement)()
        Dim hasLogo = logo IsNot Nothing AndAlso logo.Length > 0
        ' A logo reserves the left 2.5cm, leaving 25cm of right-aligned company text.
        Dim logoFootprint As Double = If(hasLogo, 2.5, 0.0)
        Dim companyTextWidth = PageWidth - logoFootprint
        Dim headerTop As Double = 0

        ' Each spec holds the parameter name, the font size and the weight; the name doubles as
        ' the text box name.
        For Each spec As String() In {New String() {"CompanyName", "14pt", "Bold"}, New String() {"CompanyAddress", "8.5pt", "Normal"}, New String() {"CompanyTax", "8.5pt", "Normal"}}
            Dim height = TextHeight(parameters(spec(0)), companyTextWidth, If(spec(0) = "CompanyName", 14.0F, 8.5F))
            ' An empty company line adds no box and takes no space.
            If height > 0 Then
                headerItems.Add(Position(CompactTextBox(spec(0), "=Parameters!" & spec(0) & ".Value", spec(1), "Right", spec(2), "#004040"), logoFootprint, headerTop, companyTextWidth, height))
                headerTop += height
            End If
        Next

        If hasLogo Then
            headerItems.Add(E("Image",
                New System.Xml.Linq.XAttribute("Name", "CompanyLogo"),
                E("Source", "Embedded"), E("Value", "CompanyLogo"), E("Sizing", "FitProportional"),
                E("Top", "0cm"), E("Left", "0cm"), E("Height", "1.4cm"), E("Width", "2cm"), E("Style")))
            ' With a logo, the block is at least the logo's 1.4cm high.
            headerTop = Math.Max(headerTop, 1.4)
        End If

        ' A 0.08cm gap precedes the fixed 0.5cm title, which advances 0.52.
        headerTop += 0.08
        headerItems.Add(Position(CompactTextBox("ReportTitle", "=Parameters!ReportTitle.Value", "12pt", "Left", "Bold", "#004040"), 0, headerTop, PageWidth, 0.5))
        headerTop += 0.52
        For Each parameterName In {"Scope", "Selections"}
            ' Unlike company lines, Scope and Selections are added even at height 0.
            Dim height = TextHeight(parameters(parameterName), PageWidth, 8)
            headerItems.Add(Position(CompactTextBox(parameterName, "=Parameters!" & parameterName & ".Value", "8pt", "Left", "Normal", "#415858"), 0, headerTop, PageWidth, height))
            headerTop += height
        Next

        ' Example: name 0.7, address 0.5, empty tax, logo gives 1.4, then 2.0 after the title,
        ' 2.47 after a 0.47 scope and empty selections, and 2.55cm in total.
        Dim firstPageHeaderHeight = headerTop + 0.08
        Dim firstHeader = E("Rectangle",
            New System.Xml.Linq.XAttribute("Name", "FirstPageHeader"),
            E("ReportItems", headerItems),
            E("KeepTogether", "true"),
            E("Top", "0cm"), E("Left", "0cm"), E("Height", Cm(firstPageHeaderHeight)), E("Width", Cm(PageWidth)), E("Style"))

        ' Moves the table directly below the header rectangle.
        table.Element(Ns + "Top").Value = Cm(firstPageHeaderHeight)
        ' Signature lines print only on the last page and span 0–22cm; page numbers fill
        ' 22–27.5cm.
        Dim signature = Position(CompactTextBox("AuditSignatures", "=IIF(Globals!PageNumber = Globals!TotalPages, ""Prepared by: ____________________     Checked by: ____________________     Approved by: ____________________"", """")", "7.5pt", "Left", "Normal", "#526767"), 0, 0.03, 22, 0.39)
        Dim pageNumber = Position(CompactTextBox("PageNumbers", "=""Page "" & Globals!PageNumber & "" of "" & Globals!TotalPages", "7.5pt", "Right", "Normal", "#526767"), 22, 0.03, 5.5, 0.39)
        ' No growing keeps both boxes inside the 0.45cm footer.
        signature.Element(Ns + "CanGrow").Value = "false"
        pageNumber.Element(Ns + "CanGrow").Value = "false"
        Dim footerItems = New List(Of System.Xml.Linq.XElement) From {
            E("Line",
              New System.Xml.Linq.XAttribute("Name", "FooterRule"),
              E("Top", "0cm"), E("Left", "0cm"), E("Height", "0cm"), E("Width", Cm(PageWidth)),
              E("Style",
                E("Border",
                  E("Color", "#D9E3E3"),
                  E("Style", "Solid"),
                  E("Width", "0.5pt")))),
            signature,
            pageNumber
        }

        ' Body height is the header plus the table's two nominal rows (0.7+0.6); the dataset name
        ' matches the table's DataSetName.
        Dim report = E("Report",
            New System.Xml.Linq.XAttribute(System.Xml.Linq.XNamespace.Xmlns + "rd", Rd.NamespaceName),
            E("Body",
              E("ReportItems", firstHeader, table),
              E("Height", Cm(firstPageHeaderHeight + 1.3)),
              E("Style")),
            E("Width", Cm(PageWidth)),
            E("Page",
              E("PageFooter",
                E("Height", "0.45cm"),
                E("PrintOnFirstPage", "true"),
                E("PrintOnLastPage", "true"),
                E("ReportItems", footerItems),
                E("Style")),
              E("PageHeight", "21cm"),
              E("PageWidth", "29.7cm"),
              E("LeftMargin", "1cm"),
              E("RightMargin", "1cm"),
              E("TopMargin", "0.8cm"),
              E("BottomMargin", "0.8cm"),
              E("Style")),
            E("DataSources", E("DataSource", New System.Xml.Linq.XAttribute("Name", "ReportData"), E("ConnectionProperties", E("DataProvider", "System.Data.DataSet"), E("ConnectString", "/* Local report snapshot */")))),
            E("DataSets", E("DataSet", New System.Xml.Linq.XAttribute("Name", "InventoryPrint"), E("Query", E("DataSourceName", "ReportData"), E("CommandText", "/* Local report snapshot */")), E("Fields", fieldElements))),
            E("ReportParameters", From item In parameters.Keys Select E("ReportParameter", New System.Xml.Linq.XAttribute("Name", item), E("DataType", "String"), E("Nullable", "true"), E("AllowBlank", "true"), E("Prompt", item))),
            E("Language", If(String.IsNullOrEmpty(CultureInfo.CurrentCulture.Name), "en-US", CultureInfo.CurrentCulture.Name)),
            E("ConsumeContainerWhitespace", "true"))

        ' The image name matches the Image item's Value, and the data is always declared as PNG.
        If hasLogo Then
            report.Add(
                E("EmbeddedImages",
                    E("EmbeddedImage",
                        New System.Xml.Linq.XAttribute("Name", "CompanyLogo"),
                        E("MIMEType", "image/png"),
                        E("ImageData", Convert.ToBase64String(logo)))))
        End If

        ' Returns the serialized XML text.
        Return New System.Xml.Linq.XDocument(New System.Xml.Linq.XDeclaration("1.0", "utf-8", Nothing), report).ToString()
    End Function

End Class
End Namespace
