' Runs the item-entry screen's live search, derives selling prices from the cost rate, normalises
' number formats and remembers a set of combo choices between sessions. Each of the four search
' boxes cleans its text, shows one grid column, and filters the shared binding source with a Like
' pattern; an empty box hides the grid. The percentage boxes and the cost box compute sale,
' wholesale, MRP, minimum and maximum rates as cost plus a percentage of cost. Leaving most rate
' boxes runs DecimalPlaceBtn_Click, whose rewrite of the cost box raises CostRateTxt_TextChanged
' and so recomputes the derived rates. SaveLastValue_Click writes combo texts to one-line files in
' the application folder, and OpenLastValue_Click reads them back.
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports IDAutomation.NetAssembly
Imports System.Data.SqlClient
Imports System

Partial Public Class NewItemFrm
    Inherits System.Windows.Forms.Form


    Private Sub ExcelImportBtn_Click(sender As Object, e As EventArgs)


    End Sub


    ''' <summary>
    ''' Searches by item name. Setting Text inside its own TextChanged raises the event again when
    ''' an apostrophe was removed; the second pass finds nothing to replace, so the text is not
    ''' changed again and the handler does not run a third time.
    ''' </summary>
    Private Sub ItemNameTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameTxt.TextChanged
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("'", "")
        ' Each search box shows a different one of the first four grid columns; a name search
        ' shows only column 0.
        ItemHeadTblDataGridView1.Columns(0).Visible = True
        ItemHeadTblDataGridView1.Columns(1).Visible = False
        ItemHeadTblDataGridView1.Columns(2).Visible = False
        ItemHeadTblDataGridView1.Columns(3).Visible = False
        ' If the binding source rejects the built filter expression, control jumps to L0 and the
        ' previous filter stays in force. Typing "ab" yields ItemName Like '%ab%', matching any
        ' name that contains "ab"; the apostrophe was stripped so typed text cannot close the
        ' quoted literal.
        On Error GoTo L0
        ItemHeadTblBindingSource.Filter = "ItemName Like '%" & ItemNameTxt.Text & "%'"
L0:
        ' An empty box would produce '%%', which matches every row, so the grid is hidden instead
        ' of listing everything.
        If ItemNameTxt.Text = "" Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Searches the other-language name column through column 1 with the same Like pattern, but
    ''' without stripping any characters from the typed text first.
    ''' </summary>
    Private Sub ItemNameDefLangTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameDefLangTxt.TextChanged
        ItemHeadTblDataGridView1.Columns(0).Visible = False
        ItemHeadTblDataGridView1.Columns(1).Visible = True
        ItemHeadTblDataGridView1.Columns(2).Visible = False
        ItemHeadTblDataGridView1.Columns(3).Visible = False
        On Error GoTo L0
        ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" & ItemNameDefLangTxt.Text & "%'"
L0:
        If ItemNameDefLangTxt.Text = "" Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If
    End Sub

    Private Sub ItemCodeTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemCodeTxt.TextChanged
        ' Strips quotes, apostrophes and the characters !, %, *, ` and + before filtering, so the
        ' typed code cannot close the filter literal or add wildcards (% and * are Like wildcards
        ' in binding-source filters).
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("""", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("'", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("!", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("%", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("*", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("`", "")
        ItemCodeTxt.Text = ItemCodeTxt.Text.Replace("+", "")
        ' The notice fires at 100 or more characters, e.g. 99 characters pass silently and 100
        ' show it; the text itself is not shortened, only focus is returned to the box.
        Dim ValLen As Integer = ItemCodeTxt.Text.Length
        If ValLen > 99 Then
            MsgForm.MsgLabel.Text = "Maximum Allowed 100 Letters Including Sapace."
            MsgForm.Show()
            MsgForm.TopMost = True
            ItemCodeTxt.Focus()
        End If
        ' A code search shows only column 2, matching the ItemCode filter below.
        ItemHeadTblDataGridView1.Columns(0).Visible = False
        ItemHeadTblDataGridView1.Columns(1).Visible = False
        ItemHeadTblDataGridView1.Columns(2).Visible = True
        ItemHeadTblDataGridView1.Columns(3).Visible = False
        On Error GoTo L0
        ItemHeadTblBindingSource.Filter = "ItemCode Like '%" & ItemCodeTxt.Text & "%'"
L0:
        If ItemCodeTxt.Text = "" Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Cleans the barcode like the item code and additionally removes "-", then filters on
    ''' ItemBarcode with only column 3 shown.
    ''' </summary>
    Private Sub BarCodeTxt_TextChanged(sender As Object, e As EventArgs) Handles BarCodeTxt.TextChanged
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("""", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("'", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("!", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("%", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("*", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("`", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("+", "")
        BarCodeTxt.Text = BarCodeTxt.Text.Replace("-", "")
        Dim ValLen As Integer = BarCodeTxt.Text.Length
        If ValLen > 99 Then
            MsgForm.MsgLabel.Text = "Maximum Allowed 100 Letters Including Sapace."
            MsgForm.Show()
            MsgForm.TopMost = True
            BarCodeTxt.Focus()
        End If
        ItemHeadTblDataGridView1.Columns(0).Visible = False
        ItemHeadTblDataGridView1.Columns(1).Visible = False
        ItemHeadTblDataGridView1.Columns(2).Visible = False
        ItemHeadTblDataGridView1.Columns(3).Visible = True
        On Error GoTo L0
        ItemHeadTblBindingSource.Filter = "ItemBarcode Like '%" & BarCodeTxt.Text & "%'"
L0:
        If BarCodeTxt.Text = "" Then
            ItemHeadTblDataGridView1.Visible = False
        Else
            ItemHeadTblDataGridView1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the settings context menu at the mouse pointer's screen position rather than anchored
    ''' to the button.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    Private Sub ItemCodePartNoSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemCodePartNoSettingsToolStripMenuItem.Click
        ' The settings form opens as a child window of the main form.
        ItemCodeAutoGenSettingsFrm.MdiParent = MdiMainFrm
        ItemCodeAutoGenSettingsFrm.Show()
    End Sub

    Private Sub BarcodeSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BarcodeSettingsToolStripMenuItem.Click
        BarCodeAutoGenSettingsFrm.MdiParent = MdiMainFrm
        BarCodeAutoGenSettingsFrm.Show()
    End Sub

    ''' <summary>
    ''' Opens the Excel import form inside the main window and then closes this item form.
    ''' </summary>
    Private Sub ItemProductListImportFromExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemProductListImportFromExcelToolStripMenuItem.Click
        ExcelImportFrm.MdiParent = MdiMainFrm
        ExcelImportFrm.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sale rate = cost + cost × percentage / 100. With cost 200 and 15, the markup is 30 and the
    ''' box shows 230. Val reads only the leading number, so "15abc" counts as 15. A zero or empty
    ''' cost changes nothing; a zero or empty percentage sets the sale rate to 0.
    ''' </summary>
    Private Sub srpercentage_TextChanged(sender As Object, e As EventArgs) Handles srpercentage.TextChanged
        If Not Val(CostRateTxt.Text) = 0 Then
            If Not Val(srpercentage.Text) = 0 Then
                ' The markup is held as text and read back through Val before adding it to the
                ' cost.
                Dim SalePer As String = Val(CostRateTxt.Text) * Val(srpercentage.Text) / 100
                SalesRateTxt.Text = Val(CostRateTxt.Text) + Val(SalePer)
            Else
                SalesRateTxt.Text = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same markup rule for the wholesale rate: cost 80 with 25 gives 80 + 20 = 100; zero
    ''' percentage sets it to 0.
    ''' </summary>
    Private Sub wsrpercentage_TextChanged(sender As Object, e As EventArgs) Handles wsrpercentage.TextChanged
        If Not Val(CostRateTxt.Text) = 0 Then
            If Not Val(wsrpercentage.Text) = 0 Then
                Dim WSalePer As String = Val(CostRateTxt.Text) * Val(wsrpercentage.Text) / 100
                WholeSaleRateTxt.Text = Val(CostRateTxt.Text) + Val(WSalePer)
            Else
                WholeSaleRateTxt.Text = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same markup rule for MRP: cost 50 with 40 gives 50 + 20 = 70.
    ''' </summary>
    Private Sub mrppercentage_TextChanged(sender As Object, e As EventArgs) Handles mrppercentage.TextChanged
        If Not Val(CostRateTxt.Text) = 0 Then
            If Not Val(mrppercentage.Text) = 0 Then
                Dim MRPPer As String = Val(CostRateTxt.Text) * Val(mrppercentage.Text) / 100
                MRPTxt.Text = Val(CostRateTxt.Text) + Val(MRPPer)
            Else
                MRPTxt.Text = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same markup rule for the minimum rate; a zero cost leaves the box untouched.
    ''' </summary>
    Private Sub minratepercentage_TextChanged(sender As Object, e As EventArgs) Handles minratepercentage.TextChanged
        If Not Val(CostRateTxt.Text) = 0 Then
            If Not Val(minratepercentage.Text) = 0 Then
                Dim MinRatePer As String = Val(CostRateTxt.Text) * Val(minratepercentage.Text) / 100
                MinRateTxt.Text = Val(CostRateTxt.Text) + Val(MinRatePer)
            Else
                MinRateTxt.Text = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same markup rule for the maximum rate; a zero percentage sets the box to 0.
    ''' </summary>
    Private Sub maxratepercentage_TextChanged(sender As Object, e As EventArgs) Handles maxratepercentage.TextChanged
        If Not Val(CostRateTxt.Text) = 0 Then
            If Not Val(maxratepercentage.Text) = 0 Then
                Dim MaxRatePer As String = Val(CostRateTxt.Text) * Val(maxratepercentage.Text) / 100
                MaxRateTxt.Text = Val(CostRateTxt.Text) + Val(MaxRatePer)
            Else
                MaxRateTxt.Text = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' Recomputes every derived rate whose percentage is nonzero from the new cost. Unlike the
    ''' single-percentage handlers, a zero percentage here leaves that rate as it is instead of
    ''' setting it to 0. A zero or non-numeric cost leaves all five rates unchanged.
    ''' </summary>
    Private Sub CostRateTxt_TextChanged(sender As Object, e As EventArgs) Handles CostRateTxt.TextChanged
        If Not Val(CostRateTxt.Text) = 0 Then
            If Not Val(srpercentage.Text) = 0 Then
                Dim SalePer As String = Val(CostRateTxt.Text) * Val(srpercentage.Text) / 100
                SalesRateTxt.Text = Val(CostRateTxt.Text) + Val(SalePer)
            End If
            If Not Val(wsrpercentage.Text) = 0 Then
                Dim WSalePer As String = Val(CostRateTxt.Text) * Val(wsrpercentage.Text) / 100
                WholeSaleRateTxt.Text = Val(CostRateTxt.Text) + Val(WSalePer)
            End If
            If Not Val(mrppercentage.Text) = 0 Then
                Dim MRPPer As String = Val(CostRateTxt.Text) * Val(mrppercentage.Text) / 100
                MRPTxt.Text = Val(CostRateTxt.Text) + Val(MRPPer)
            End If
            If Not Val(minratepercentage.Text) = 0 Then
                Dim MinRatePer As String = Val(CostRateTxt.Text) * Val(minratepercentage.Text) / 100
                MinRateTxt.Text = Val(CostRateTxt.Text) + Val(MinRatePer)
            End If
            If Not Val(maxratepercentage.Text) = 0 Then
                Dim MaxRatePer As String = Val(CostRateTxt.Text) * Val(maxratepercentage.Text) / 100
                MaxRateTxt.Text = Val(CostRateTxt.Text) + Val(MaxRatePer)
            End If

        End If
    End Sub

    Private Sub AutoPricePercentageSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutoPricePercentageSettingsToolStripMenuItem.Click
        PricePercentageSettingsFrm.MdiParent = MdiMainFrm
        PricePercentageSettingsFrm.Show()
    End Sub

    ''' <summary>
    ''' Choosing a tax class reformats the tax and price boxes through the shared formatting
    ''' routine.
    ''' </summary>
    Private Sub TaxClassCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TaxClassCmb.SelectedIndexChanged
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        ' Builds a composite format from the shop's decimal setting. If that setting holds N2, Pl2
        ' is "{0:N2}". Only empty fields are skipped below; text CDbl cannot convert ends the
        ' formatting there and stays as typed.
        Dim Pl2 As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Try
        ' Commas inserted by an N format are removed, e.g. 1234.5 with N2 becomes "1,234.50" and
        ' then "1234.50". Without this, Val would stop at the comma and the percentage handlers
        ' would read the value as 1.
        If PurchaseVATPerTextBox.Text <> ("") Then
            PurchaseVATPerTextBox.Text = String.Format(Pl2, CDbl(PurchaseVATPerTextBox.Text))
            PurchaseVATPerTextBox.Text = PurchaseVATPerTextBox.Text.Replace(",", String.Empty)
        End If
        If SalesVatPerTextBox.Text <> "" Then
            SalesVatPerTextBox.Text = String.Format(Pl2, CDbl(SalesVatPerTextBox.Text))
            SalesVatPerTextBox.Text = SalesVatPerTextBox.Text.Replace(",", String.Empty)
        End If
        If SGSTPerTextBox.Text <> "" Then
            SGSTPerTextBox.Text = String.Format(Pl2, CDbl(SGSTPerTextBox.Text))
            SGSTPerTextBox.Text = SGSTPerTextBox.Text.Replace(",", String.Empty)
        End If
        If CGSTPerTextBox.Text <> "" Then
            CGSTPerTextBox.Text = String.Format(Pl2, CDbl(CGSTPerTextBox.Text))
            CGSTPerTextBox.Text = CGSTPerTextBox.Text.Replace(",", String.Empty)
        End If
        If IGSTPerTextBox.Text <> ("") Then
            IGSTPerTextBox.Text = String.Format(Pl2, CDbl(IGSTPerTextBox.Text))
            IGSTPerTextBox.Text = IGSTPerTextBox.Text.Replace(",", String.Empty)
        End If
        If CessPerTextBox.Text <> ("") Then
            CessPerTextBox.Text = String.Format(Pl2, CDbl(CessPerTextBox.Text))
            CessPerTextBox.Text = CessPerTextBox.Text.Replace(",", String.Empty)
        End If
        ' Rewriting the cost box raises CostRateTxt_TextChanged, so the derived rates are
        ' recalculated from the formatted cost before they are themselves formatted in the steps
        ' below.
        If CostRateTxt.Text <> "" Then
            CostRateTxt.Text = String.Format(Pl2, CDbl(CostRateTxt.Text))
            CostRateTxt.Text = CostRateTxt.Text.Replace(",", String.Empty)
        End If
        If SalesRateTxt.Text <> "" Then
            SalesRateTxt.Text = String.Format(Pl2, CDbl(SalesRateTxt.Text))
            SalesRateTxt.Text = SalesRateTxt.Text.Replace(",", String.Empty)
        End If
        If WholeSaleRateTxt.Text <> "" Then
            WholeSaleRateTxt.Text = String.Format(Pl2, CDbl(WholeSaleRateTxt.Text))
            WholeSaleRateTxt.Text = WholeSaleRateTxt.Text.Replace(",", String.Empty)
        End If
        If MRPTxt.Text <> "" Then
            MRPTxt.Text = String.Format(Pl2, CDbl(MRPTxt.Text))
            MRPTxt.Text = MRPTxt.Text.Replace(",", String.Empty)
        End If
        If MinRateTxt.Text <> "" Then
            MinRateTxt.Text = String.Format(Pl2, CDbl(MinRateTxt.Text))
            MinRateTxt.Text = MinRateTxt.Text.Replace(",", String.Empty)
        End If
        If MaxRateTxt.Text <> "" Then
            MaxRateTxt.Text = String.Format(Pl2, CDbl(MaxRateTxt.Text))
            MaxRateTxt.Text = MaxRateTxt.Text.Replace(",", String.Empty)
        End If
        If DiscountPerTxt.Text <> ("") Then
            DiscountPerTxt.Text = String.Format(Pl2, CDbl(DiscountPerTxt.Text))
            DiscountPerTxt.Text = DiscountPerTxt.Text.Replace(",", String.Empty)
        End If
        Catch ex As InvalidCastException
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the cost box normalises its decimals along with the other tax and price boxes.
    ''' </summary>
    Private Sub CostRateTxt_LostFocus(sender As Object, e As EventArgs) Handles CostRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub SalesRateTxt_TextChanged(sender As Object, e As EventArgs) Handles SalesRateTxt.TextChanged

    End Sub

    ''' <summary>
    ''' Leaving any rate box reformats all the listed boxes, not just the one that lost focus.
    ''' </summary>
    Private Sub SalesRateTxt_LostFocus(sender As Object, e As EventArgs) Handles SalesRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub WholeSaleRateTxt_TextChanged(sender As Object, e As EventArgs) Handles WholeSaleRateTxt.TextChanged

    End Sub

    Private Sub WholeSaleRateTxt_LostFocus(sender As Object, e As EventArgs) Handles WholeSaleRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub MRPTxt_TextChanged(sender As Object, e As EventArgs) Handles MRPTxt.TextChanged

    End Sub

    Private Sub MRPTxt_LostFocus(sender As Object, e As EventArgs) Handles MRPTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub MinRateTxt_LostFocus(sender As Object, e As EventArgs) Handles MinRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub MaxRateTxt_LostFocus(sender As Object, e As EventArgs) Handles MaxRateTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub ReOrderLevelTxt_TextChanged(sender As Object, e As EventArgs) Handles ReOrderLevelTxt.TextChanged

    End Sub

    ''' <summary>
    ''' Leaving the reorder box runs the shared formatting, which covers the tax and price boxes;
    ''' the reorder box is not among the boxes it rewrites.
    ''' </summary>
    Private Sub ReOrderLevelTxt_LostFocus(sender As Object, e As EventArgs) Handles ReOrderLevelTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    Private Sub DiscountPerTxt_TextChanged(sender As Object, e As EventArgs) Handles DiscountPerTxt.TextChanged

    End Sub

    Private Sub DiscountPerTxt_LostFocus(sender As Object, e As EventArgs) Handles DiscountPerTxt.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Leaving the tax class combo also runs the shared formatting.
    ''' </summary>
    Private Sub TaxClassCmb_LostFocus(sender As Object, e As EventArgs) Handles TaxClassCmb.LostFocus
        DecimalPlaceBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the current combo texts one value per file. Each file is deleted first because
    ''' OpenTextFileWriter is opened with append set to True; without the delete, every save would
    ''' add another line and the first line, the one the restore reads, would stay the oldest value.
    ''' </summary>
    Private Sub SaveLastValue_Click(sender As Object, e As EventArgs) Handles SaveLastValue.Click
        Dim CurDir As String = My.Application.Info.DirectoryPath
        Dim filePath As String = CurDir & "\ModeOfItem.dll"
        Dim fileLoc As String = filePath
        If File.Exists(fileLoc) Then File.Delete(fileLoc)
        Dim MODE As StreamWriter
        MODE = My.Computer.FileSystem.OpenTextFileWriter(filePath, True)
        MODE.WriteLine(ItemModeCmb.Text)
        MODE.Close()
        ' The same delete-then-write steps repeat for the unit, manufacturer, category, rack, tax
        ' class and expiry files.
        Dim CurDirUnit As String = My.Application.Info.DirectoryPath
        Dim filePathUnit As String = CurDirUnit & "\Unit.dll"
        Dim fileLocUnit As String = filePathUnit
        If File.Exists(fileLocUnit) Then File.Delete(fileLocUnit)
        Dim Unit As StreamWriter
        Unit = My.Computer.FileSystem.OpenTextFileWriter(filePathUnit, True)
        Unit.WriteLine(UnitCmb.Text)
        Unit.Close()
        Dim CurDirManu As String = My.Application.Info.DirectoryPath
        Dim filePathManu As String = CurDirManu & "\Manufacturer.dll"
        Dim fileLocManu As String = filePathManu
        If File.Exists(fileLocManu) Then File.Delete(fileLocManu)
        Dim Manufact As StreamWriter
        Manufact = My.Computer.FileSystem.OpenTextFileWriter(filePathManu, True)
        Manufact.WriteLine(ManufactCmb.Text)
        Manufact.Close()
        Dim CurDirCat As String = My.Application.Info.DirectoryPath
        Dim filePathCat As String = CurDirCat & "\Category.dll"
        Dim fileLocCat As String = filePathCat
        If File.Exists(fileLocCat) Then File.Delete(fileLocCat)
        Dim Category As StreamWriter
        Category = My.Computer.FileSystem.OpenTextFileWriter(filePathCat, True)
        Category.WriteLine(CategoryCmb.Text)
        Category.Close()
        Dim CurDirRack As String = My.Application.Info.DirectoryPath
        Dim filePathRack As String = CurDirRack & "\Rack.dll"
        Dim fileLocRack As String = filePathRack
        If File.Exists(fileLocRack) Then File.Delete(fileLocRack)
        Dim Rack As StreamWriter
        Rack = My.Computer.FileSystem.OpenTextFileWriter(filePathRack, True)
        Rack.WriteLine(RackCmb.Text)
        Rack.Close()
        Dim CurDirTax As String = My.Application.Info.DirectoryPath
        Dim filePathTax As String = CurDirTax & "\TaxClass.dll"
        Dim fileLocTax As String = filePathTax
        If File.Exists(fileLocTax) Then File.Delete(fileLocTax)
        Dim TaxClass As StreamWriter
        TaxClass = My.Computer.FileSystem.OpenTextFileWriter(filePathTax, True)
        TaxClass.WriteLine(TaxClassCmb.Text)
        TaxClass.Close()
        Dim CurDirExp As String = My.Application.Info.DirectoryPath
        Dim filePathExp As String = CurDirExp & "\ExpiryDT.dll"
        Dim fileLocExp As String = filePathExp
        If File.Exists(fileLocExp) Then File.Delete(fileLocExp)
        Dim Expiry As StreamWriter
        Expiry = My.Computer.FileSystem.OpenTextFileWriter(filePathExp, True)
        Expiry.WriteLine(ExpiryCmb.Text)
        Expiry.Close()
    End Sub

    ''' <summary>
    ''' The files are written by a save; a missing file ends the restore there. An empty line, or an
    ''' empty file where ReadLine returns Nothing, matches the "" case and leaves the combo unchanged.
    ''' </summary>
    Private Sub OpenLastValue_Click(sender As Object, e As EventArgs) Handles OpenLastValue.Click
        ' Files are restored in a fixed order: unit, manufacturer, category, rack, tax class,
        ' expiry. Only the first line of each file is read.
        Try
        Dim CurDirUnit As String = My.Application.Info.DirectoryPath
        Dim filePathUnit As String = CurDirUnit & "\Unit.dll"
        Dim SupplierReader As StreamReader
        SupplierReader = My.Computer.FileSystem.OpenTextFileReader(filePathUnit)
        Dim SupplierData = SupplierReader.ReadLine
        Select Case SupplierData
            Case Is = ""
            Case Else
                UnitCmb.Text = SupplierData
        End Select
        SupplierReader.Close()
        Dim CurDirManu As String = My.Application.Info.DirectoryPath
        ' Builds the manufacturer path from the unit file's directory variable; both variables
        ' hold the same application folder, so the path resolves the same way.
        Dim filePathManu As String = CurDirUnit & "\Manufacturer.dll"
        Dim ColorReader As StreamReader
        ColorReader = My.Computer.FileSystem.OpenTextFileReader(filePathManu)
        Dim ColorData = ColorReader.ReadLine
        Select Case ColorData
            Case Is = ""
            Case Else
                ManufactCmb.Text = ColorData
        End Select
        ColorReader.Close()
        Dim CurDirCat As String = My.Application.Info.DirectoryPath
        Dim filePathCat As String = CurDirCat & "\Category.dll"
        Dim BrandReader As StreamReader
        BrandReader = My.Computer.FileSystem.OpenTextFileReader(filePathCat)
        Dim BrandData = BrandReader.ReadLine
        Select Case BrandData
            Case Is = ""
            Case Else
                CategoryCmb.Text = BrandData
        End Select
        BrandReader.Close()
        Dim CurDirRack As String = My.Application.Info.DirectoryPath
        Dim filePathRack As String = CurDirRack & "\Rack.dll"
        Dim BtRack As StreamReader
        BtRack = My.Computer.FileSystem.OpenTextFileReader(filePathRack)
        Dim BtRackData = BtRack.ReadLine
        Select Case BtRackData
            Case Is = ""
            Case Else
                RackCmb.Text = BtRackData
        End Select
        BtRack.Close()
        Dim CurDirTax As String = My.Application.Info.DirectoryPath
        Dim filePathTax As String = CurDirTax & "\TaxClass.dll"
        Dim TaxClass As StreamReader
        TaxClass = My.Computer.FileSystem.OpenTextFileReader(filePathTax)
        Dim TaxClassData = TaxClass.ReadLine
        ' If the restored text selects a different list item, the combo's SelectedIndexChanged
        ' runs the formatting routine.
        Select Case TaxClassData
            Case Is = ""
            Case Else
                TaxClassCmb.Text = TaxClassData
        End Select
        TaxClass.Close()
        Dim CurDirExp As String = My.Application.Info.DirectoryPath
        Dim filePathExp As String = CurDirExp & "\ExpiryDT.dll"
        Dim Expiry As StreamReader
        Expiry = My.Computer.FileSystem.OpenTextFileReader(filePathExp)
        Dim ExpiryData = Expiry.ReadLine
        Select Case ExpiryData
            Case Is = ""
            Case Else
                ExpiryCmb.Text = ExpiryData
        End Select
        Expiry.Close()
        Catch ex As FileNotFoundException
        End Try
    End Sub

    Private Sub ShortKeysToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShortKeysToolStripMenuItem.Click
        ' Displays the shortcut help text held in MessageTxt in the shared message form, kept
        ' above other windows.
        MsgForm.MsgLabel.Text = MessageTxt.Text
        MsgForm.Show()
        MsgForm.TopMost = True
    End Sub

    Private Sub CategoryCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CategoryCmb.SelectedIndexChanged
    End Sub


    ''' <summary>
    ''' When the company tax type label reads "GST", leaving the category box copies that category's
    ''' default tax class into the tax class combo, which can in turn trigger the formatting routine
    ''' through SelectedIndexChanged.
    ''' </summary>
    Private Sub CategoryCmb_LostFocus(sender As Object, e As EventArgs) Handles CategoryCmb.LostFocus
        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
            TaxClassCmb.Text = CategoryDefTaxClassTextBox.Text
        End If

    End Sub

    Private Sub NewSectionBtn_Click(sender As Object, e As EventArgs) Handles NewSectionBtn.Click
        ' Under the "DordaFen ERP" interface, or when none is set, the section form opens inside
        ' the main window. Otherwise it opens as a separate window kept on top.
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            NewSection.MdiParent = MdiMainFrm
            NewSection.Show()
        Else
            NewSection.Show()
            NewSection.TopMost = True
        End If
    End Sub

End Class
