''' <summary>
''' The item master list: every item of ItemHeadTbl, searched by the mode chosen in
''' ItemSearchModeComboBox. While it is visible, other forms (TrackingFrm, BranchStockFrm,
''' LocationStockFrm, PictureFrm) take the chosen item from ItemHeadTblDataGridView.CurrentRow
''' (cell 0 is the item code), and item forms reload its two tables after saving. A caller can
''' put text into SearchText2 and enable Timer2 to search for it.
''' </summary>
Public Class ProductListFrm

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the items and unit conversions. The search mode starts as the first line of
    ''' LSTItemSearch.dll, the file CategoryList reads to pick which column it searches here.
    ''' </summary>
    Private Sub ProductListFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UnitConvertionHeadTableAdapter.Fill(Me.DordaFenDBDataSet.UnitConvertionHead)

        ItemSearchModeComboBox.Text = "Item Name Search"
        Dim ModeFile As String = My.Application.Info.DirectoryPath + "\LSTItemSearch.dll"
        If IO.File.Exists(ModeFile) Then
            Dim Mode As String = IO.File.ReadAllLines(ModeFile).FirstOrDefault()
            If ItemSearchModeComboBox.Items.Contains(Mode) Then
                ItemSearchModeComboBox.Text = Mode
            End If
        End If
    End Sub

    ''' <summary>
    ''' Filters the list by SearchText2 in the chosen mode. Barcode Scan matches the whole barcode
    ''' of the item or of one of its unit conversions; the other modes match part of the column.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged, ItemSearchModeComboBox.SelectedIndexChanged
        If SearchText2.Text = "" Then
            ItemHeadTblBindingSource.Filter = ""
            Exit Sub
        End If
        Dim Quoted As String = SearchText2.Text.Replace("'", "''")
        If ItemSearchModeComboBox.Text = "Barcode Scan" Then
            Dim Filter As String = "ItemBarcode = '" & Quoted & "'"
            For Each Conv As DataRow In DordaFenDBDataSet.UnitConvertionHead.Select("ConvBarcode = '" & Quoted & "'")
                Filter = Filter & " OR ItemCode = '" & Conv("ConvItemCode").ToString.Replace("'", "''") & "'"
            Next
            ItemHeadTblBindingSource.Filter = Filter
            Exit Sub
        End If

        Dim Column As String = "ItemName"
        Select Case ItemSearchModeComboBox.Text
            Case "Item Code Search" : Column = "ItemCode"
            Case "Def Language Search" : Column = "ItemNameOthLang"
            Case "Description Search" : Column = "ItemDescription"
        End Select
        ' Wildcard and bracket characters are matched literally.
        Dim Pattern As String = System.Text.RegularExpressions.Regex.Replace(Quoted, "[\[\]\*%]", "[$0]")
        ItemHeadTblBindingSource.Filter = Column & " Like '%" & Pattern & "%'"
    End Sub

    ''' <summary>
    ''' Runs once after a caller has filled SearchText2, and puts the first match in focus.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        SearchText2_TextChanged(sender, e)
        ItemHeadTblDataGridView.Focus()
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        NewItemFrm.MdiParent = MdiMainFrm
        NewItemFrm.Show()
    End Sub

    ''' <summary>
    ''' Opens EditItemFrm with the chosen item's values in its boxes. itemcodeedit, barcodeedit and
    ''' ItmNameTmpTxt keep the code, barcode and name the item has now, which its save matches
    ''' on. The boxes are filled after Show, because the form's Load sets its own defaults. The
    ''' unit is set last: for "Unit Conversion" it loads the conversions of itemcodeedit.
    ''' </summary>
    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        If ItemHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim Item As DataRow = CType(ItemHeadTblDataGridView.CurrentRow.DataBoundItem, DataRowView).Row
        EditItemFrm.MdiParent = MdiMainFrm
        EditItemFrm.Show()
        EditItemFrm.itemcodeedit.Text = Item("ItemCode").ToString
        EditItemFrm.barcodeedit.Text = Item("ItemBarcode").ToString
        EditItemFrm.ItmNameTmpTxt.Text = Item("ItemName").ToString
        EditItemFrm.ItemNameTxt.Text = Item("ItemName").ToString
        EditItemFrm.ItemNameDefLangTxt.Text = Item("ItemNameOthLang").ToString
        EditItemFrm.ItemCodeTxt.Text = Item("ItemCode").ToString
        EditItemFrm.BarCodeTxt.Text = Item("ItemBarcode").ToString
        EditItemFrm.ItemModeCmb.Text = Item("ItemMode").ToString
        EditItemFrm.CategoryCmb.Text = Item("ItemCategory").ToString
        EditItemFrm.ManufactCmb.Text = Item("ItemManufacturer").ToString
        EditItemFrm.RackCmb.Text = Item("ItemRack").ToString
        EditItemFrm.SectionCmb.Text = Item("ItemSection").ToString
        EditItemFrm.TaxClassCmb.Text = Item("ItemTAXClass").ToString
        EditItemFrm.SupplierCMB.Text = Item("ItemSupplier").ToString
        EditItemFrm.CountryofOrgintxt.Text = Item("ItemCountryOfOrigin").ToString
        EditItemFrm.DescriptionTxt.Text = Item("ItemDescription").ToString
        EditItemFrm.CostRateTxt.Text = Item("ItemCostRate").ToString
        EditItemFrm.SalesRateTxt.Text = Item("ItemSaleRate").ToString
        EditItemFrm.WholeSaleRateTxt.Text = Item("ItemWholesaleRate").ToString
        EditItemFrm.MRPTxt.Text = Item("ItemMRPRate").ToString
        EditItemFrm.MinRateTxt.Text = Item("ItemMinRate").ToString
        EditItemFrm.MaxRateTxt.Text = Item("ItemMaxRate").ToString
        EditItemFrm.MinMaxStatusCmb.Text = Item("ItemMinMaxStatus").ToString
        EditItemFrm.ReOrderLevelTxt.Text = Item("ItemReOrderLevel").ToString
        EditItemFrm.DiscountPerTxt.Text = Item("ItemDiscountPer").ToString
        EditItemFrm.RebatePer.Text = Item("ItemRebatePer").ToString
        EditItemFrm.ExpiryCmb.Text = Item("ItemBatchStatus").ToString
        EditItemFrm.DueTittleCmb.Text = Item("ItemDueTittle").ToString
        EditItemFrm.SrvRemindercmb.Text = Item("ItemServiceReminder").ToString
        EditItemFrm.SrvReminderTxt.Text = Item("ItemServiceRemindDays").ToString
        EditItemFrm.UnitCmb.Text = Item("ItemUnit").ToString
        EditItemFrm.MoreConverChk.Checked = EditItemFrm.UnitName3rd.Text <> ""
    End Sub

    Private Sub TrackingBtn_Click(sender As Object, e As EventArgs) Handles TrackingBtn.Click
        If ItemHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        TrackingFrm.MdiParent = MdiMainFrm
        TrackingFrm.Show()
        TrackingFrm.ItemCodSerchTxt.Text = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value.ToString
    End Sub

    Private Sub BranchStockBtn_Click(sender As Object, e As EventArgs) Handles BranchStockBtn.Click
        If ItemHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        BranchStockFrm.Show()
        BranchStockFrm.TopMost = True
        BranchStockFrm.ItemCodeTxt.Text = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value.ToString
    End Sub

    Private Sub LocationStockBtn_Click(sender As Object, e As EventArgs) Handles LocationStockBtn.Click
        If ItemHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        LocationStockFrm.Show()
        LocationStockFrm.TopMost = True
        LocationStockFrm.ItemCodeTxt.Text = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value.ToString
    End Sub

    Private Sub PictureBtn_Click(sender As Object, e As EventArgs) Handles PictureBtn.Click
        If ItemHeadTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        PictureFrm.Show()
        PictureFrm.TopMost = True
    End Sub
End Class
