' Keeps the unit conversion records of items. A search filters the item list to items whose unit
' is 'Unit Conversion', and the selected item limits a grid of its conversions. Fields on a second
' tab build a new conversion row, which is written through the shared data set and
' TableAdapterManager. Add, delete and save each stop first if their permission box reads "Block".
' The barcode is checked against existing barcodes as it is typed, and a timer closes the form
' when the package or view permission forbids access.
Partial Public Class UnitConversionHead
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds a row only when every field is filled and the barcode is not pink. Cells are filled by
    ''' position, so indexes 0 to 9 must follow the grid's column order.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If pernewtxt.Text = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If
        If ItemCodeTextBox.Text = "" Or ConvNameTxt.Text = "" Or ConvBarcode.Text = "" Or BoxTxt.Text = "" Or PcsTxt.Text = "" Or UnitCombo.Text = "" Or CostTxt.Text = "" Or RetailTxt.Text = "" Or WholesaleTxt.Text = "" Or MRPTxt.Text = "" Or ConvBarcode.BackColor = Color.LightPink Then
            MsgBox("Please Fill Compleatly")
        Else
            ' AddNew makes the new row current, so CurrentRow on the next lines points at it and
            ' not at the row selected before.
            UnitConvertionHeadBindingSource.AddNew()
            UnitConvertionHeadDataGridView.CurrentRow.Cells(0).Value = Me.ItemCodeTextBox.Text
            UnitConvertionHeadDataGridView.CurrentRow.Cells(1).Value = Me.ConvNameTxt.Text
            UnitConvertionHeadDataGridView.CurrentRow.Cells(2).Value = Me.ConvBarcode.Text
            UnitConvertionHeadDataGridView.CurrentRow.Cells(3).Value = Me.BoxTxt.Text
            UnitConvertionHeadDataGridView.CurrentRow.Cells(4).Value = Me.PcsTxt.Text
            UnitConvertionHeadDataGridView.CurrentRow.Cells(5).Value = Me.UnitCombo.Text
            UnitConvertionHeadDataGridView.CurrentRow.Cells(6).Value = Me.CostTxt.Text
            UnitConvertionHeadDataGridView.CurrentRow.Cells(7).Value = Me.RetailTxt.Text
            UnitConvertionHeadDataGridView.CurrentRow.Cells(8).Value = Me.WholesaleTxt.Text
            UnitConvertionHeadDataGridView.CurrentRow.Cells(9).Value = Me.MRPTxt.Text
            ' Validate pushes pending control edits, EndEdit commits the row into the data table,
            ' and UpdateAll writes it. Without EndEdit the new row would stay pending.
            Me.Validate()
            Me.UnitConvertionHeadBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            ' Clearing the barcode reruns ConvBarcode_TextChanged, which resets its filters and
            ' its color for the next entry.
            ConvBarcode.Text = ""
            ' The connection string is copied from Form1 each time before the table is reloaded.
            UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            UnitConvertionHeadTableAdapter.Fill(Me.DordaFenDBDataSet.UnitConvertionHead)
        End If
    End Sub

    ''' <summary>
    ''' Removes the current conversion and writes the deletion at once. With no current row, nothing
    ''' is removed.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If perdeltxt.Text = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If
        If Me.UnitConvertionHeadBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        Me.UnitConvertionHeadBindingSource.RemoveCurrent()
        Me.Validate()
        Me.UnitConvertionHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub ConvMainUnitLabel1_Click(sender As Object, e As EventArgs) Handles ConvMainUnitLabel1.Click

    End Sub

    Private Sub ConvBarcodeTextBox_TextChanged(sender As Object, e As EventArgs) Handles ConvBarcodeTextBox.TextChanged
        ' A failed CDbl, for example on an empty box, jumps to label 1. The remaining boxes stay
        ' unformatted, but Label1 is still set.
        On Error GoTo 1
        ' The format comes from the main form's decimal setting. If it held N2, 1234.5 becomes
        ' "1,234.50", and dropping commas gives "1234.50" where the group separator is a comma.
        Dim i As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ConvCostPriceTextBox.Text = String.Format(i, CDbl(ConvCostPriceTextBox.Text))
        ConvCostPriceTextBox.Text = ConvCostPriceTextBox.Text.Replace(",", String.Empty)
        ConvRetailPriceTextBox.Text = String.Format(i, CDbl(ConvRetailPriceTextBox.Text))
        ConvRetailPriceTextBox.Text = ConvRetailPriceTextBox.Text.Replace(",", String.Empty)
        ConvWholesalePriceTextBox.Text = String.Format(i, CDbl(ConvWholesalePriceTextBox.Text))
        ConvWholesalePriceTextBox.Text = ConvWholesalePriceTextBox.Text.Replace(",", String.Empty)
        ConvMRPTextBox.Text = String.Format(i, CDbl(ConvMRPTextBox.Text))
        ConvMRPTextBox.Text = ConvMRPTextBox.Text.Replace(",", String.Empty)
        ConvtedUnitTextBox.Text = String.Format(i, CDbl(ConvtedUnitTextBox.Text))
        ConvtedUnitTextBox.Text = ConvtedUnitTextBox.Text.Replace(",", String.Empty)
1:
        Label1.Text = ConvtedUnitTextBox.Text
    End Sub

    Private Sub ConvBarcode_TextChanged(sender As Object, e As EventArgs) Handles ConvBarcode.TextChanged
        ' Single quotes are doubled so the barcode stays one literal inside the filter. Both
        ' sources narrow to rows with exactly this barcode.
        ItemHeadTblBindingSource1.Filter = "ItemBarcode = '" & ConvBarcode.Text.Replace("'", "''") & "'"
        UnitConvertionHeadBindingSource1.Filter = "ConvBarcode = '" & ConvBarcode.Text.Replace("'", "''") & "'"
        ' A match with either barcode box turns the field pink, and the add handler refuses a pink
        ' barcode.
        If ConvBarcodeTextBox1.Text = ConvBarcode.Text Or ItemBarcodeTextBox.Text = ConvBarcode.Text Then
            ConvBarcode.BackColor = Color.LightPink
        Else
            ConvBarcode.BackColor = Color.White
        End If
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If peredittxt.Text = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If
        Me.Validate()
        Me.UnitConvertionHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' If no item row is current after filtering, reading CurrentRow fails. The jump then
        ' leaves the conversion filter unchanged.
        On Error GoTo 1
        If ItemSearchModeComboBox.Text = "Item Name Search" Then
            ' Every search mode keeps the 'Unit Conversion' condition. Text modes match anywhere
            ' through Like with % on both sides, while barcode scan needs an exact match.
            ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'and " & "ItemName Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Item Code Search" Then
            ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'and " & "ItemCode Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Barcode Scan" Then
            ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'and " & "ItemBarcode = '" & SearchText2.Text.Replace("'", "''") & "'"
        End If
        If ItemSearchModeComboBox.Text = "Def Language Search" Then
            ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'and " & "ItemNameOthLang Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If ItemSearchModeComboBox.Text = "Description Search" Then
            ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'and " & "ItemDescription Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & (ItemHeadTblDataGridView.CurrentRow.Cells(0).Value) & "'"
1:
    End Sub

    Private Sub ItemHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellEnter
        ' Entering an item cell re-filters the conversions to the code in column 0, which keeps
        ' the detail grid tied to the selected item.
        UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & (ItemHeadTblDataGridView.CurrentRow.Cells(0).Value) & "'"
    End Sub

    Private Sub ItemHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' The package check comes first, so "POS" closes the form whatever the view permission says.
    ''' Every branch ends with the timer disabled, so the check runs once per enable.
    ''' </summary>
    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            PermissionTimer.Enabled = False
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
        Else
            If perviewtxt.Text = "Block" Then
                PermissionTimer.Enabled = False
                MsgBox("User permission denied.")
                Me.Close()
            End If
        End If
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If
    End Sub

    Private Sub NewConv_Click(sender As Object, e As EventArgs) Handles NewConv.Click
        If ItemHeadTblDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Opens the second tab and copies the item name from column 1 into both name boxes.
        ' ConvName1 keeps the base name that BoxTxt_TextChanged builds from.
        TabControl1.SelectedIndex = 1
        ConvNameTxt.Text = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
        ConvName1.Text = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
    End Sub

    Private Sub BoxTxt_TextChanged(sender As Object, e As EventArgs) Handles BoxTxt.TextChanged

        ' With box text "Carton", the buttons read "Carton'S Cost Price", "Carton'S Retail Price"
        ' and so on.
        Button12.Text = BoxTxt.Text & "'S" & " " & "Cost Price"
        Button13.Text = BoxTxt.Text & "'S" & " " & "Retail Price"
        Button14.Text = BoxTxt.Text & "'S" & " " & "WholeSale Price"
        Button15.Text = BoxTxt.Text & "'S" & " " & "MRP"

        ' The name is rebuilt from ConvName1 rather than appended to itself, so "Soap" with
        ' "Carton" stays "Soap Carton" however often the box text changes.
        ConvNameTxt.Text = ConvName1.Text & " " & BoxTxt.Text

    End Sub

    Private Sub PcsTxt_TextChanged(sender As Object, e As EventArgs) Handles PcsTxt.TextChanged

    End Sub

    Private Sub CostTxt_TextChanged(sender As Object, e As EventArgs) Handles CostTxt.TextChanged

    End Sub

    Private Sub UnitCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UnitCombo.SelectedIndexChanged

    End Sub

    Private Sub ConvNameTxt_TextChanged(sender As Object, e As EventArgs) Handles ConvNameTxt.TextChanged

    End Sub
End Class
