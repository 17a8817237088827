' Lists the items whose unit is "Unit Conversion" next to the conversion rows stored for the
' selected item, and checks the current user's row in UsrPrmiss before each action. On load it
' reads the view permission, fills the item grid, and then hides the cost, retail, wholesale and
' MRP labels whose permission is "Block". Entering an item row reloads that item's conversion
' rows, recomputes each row's cost from the item rate and saves the rows. Entering a conversion
' row builds a description line and draws a Code 128 barcode. The New, Edit, Delete and
' barcode-print actions run permission and transaction checks before passing the selected rows'
' values to other forms or to the database.
Imports System.Data.SqlClient
Public Class UnitConversionList
    ''' <summary>
    ''' Each handler has its own connection and command pair. Each command is replaced through
    ''' CreateCommand before use, so AddWithValue always adds to a fresh Parameters collection, even
    ''' when con21 and cmd21 are reused for several queries in a row.
    ''' </summary>
    Dim conb As New SqlConnection
    Dim cmdb As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand
    Dim con22 As New SqlConnection
    Dim cmd22 As New SqlCommand
    Dim con23 As New SqlConnection
    Dim cmd23 As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con6 As New SqlConnection
    Dim cmd6 As New SqlCommand
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' MouseDown sets drag and MouseUp clears it. mousex and mousey hold the cursor's offset from
    ''' the form's top-left corner, so the form keeps that offset while it moves.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Example: with Left at 100 and the cursor at X 130 on MouseDown, mousex is 30. Moving
            ' the cursor to X 200 then puts Left at 170.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form after the drag ends.
        Refresh()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub

    Private Sub UnitConversionList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim drf As SqlDataReader

        ' When UsrPrmiss has no row for this user and voucher, Uvr stays Nothing. Nothing does not
        ' equal "Block", so a missing row counts as allowed.
        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then
            con20.Close()
        End If
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text

        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Unit Conversion'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        Dim Uvr As String
        cmd20.ExecuteNonQuery()
        drf = cmd20.ExecuteReader

        If drf.Read() Then
            Uvr = drf(0).ToString()
        End If
        con20.Close()

        ' A blocked user still sees the form, but the item grid is never filled, so both lists
        ' stay empty.
        If Uvr = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."

            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Passing the literal "Unit Conversion" loads only items that use that unit type.
            Me.ItemHeadTblTableAdapter.FillByItemUnit(Me.DordaFenDBDataSet.ItemHeadTbl, "Unit Conversion")
        End If
        ' The default search mode is set only when ProductListFrm is hidden. Otherwise the combo
        ' keeps the mode it already has.
        If ProductListFrm.Visible = False Then
            ComboBox1.Text = "Item Name Search"
        End If
        'Cost Price Show
        Dim CospriDR As SqlDataReader

        ' The view check is repeated for four price labels, one PVoucher key each. A "Block" value
        ' hides the matching label, and a missing row leaves it shown.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text

        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Cost Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        Dim Costpr As String
        cmd21.ExecuteNonQuery()
        CospriDR = cmd21.ExecuteReader

        If CospriDR.Read() Then
            Costpr = CospriDR(0).ToString()
        End If
        con21.Close()
        If Costpr = "Block" Then
            ConvCostPriceLabel1.Visible = False
        End If

        'Retail Price Show
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text

        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Retail Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        Dim RetPri As String
        cmd21.ExecuteNonQuery()
        CospriDR = cmd21.ExecuteReader

        If CospriDR.Read() Then
            RetPri = CospriDR(0).ToString()
        End If
        con21.Close()
        If RetPri = "Block" Then
            ConvRetailPriceLabel1.Visible = False
        End If

        'Wholesale Price Show
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text

        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Wholesale Price'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        Dim WholePri As String
        cmd21.ExecuteNonQuery()
        CospriDR = cmd21.ExecuteReader

        If CospriDR.Read() Then
            WholePri = CospriDR(0).ToString()
        End If
        con21.Close()
        If WholePri = "Block" Then
            ConvWholesalePriceLabel1.Visible = False
        End If

        'MRP
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text

        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show MRP'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        Dim Mrppri As String
        cmd21.ExecuteNonQuery()
        CospriDR = cmd21.ExecuteReader

        If CospriDR.Read() Then
            Mrppri = CospriDR(0).ToString()
        End If
        con21.Close()
        If Mrppri = "Block" Then
            ConvMRPLabel1.Visible = False
        End If
        ' Puts the cursor in the search box so the user can type a filter straight away.
        TextBox1.Focus()
    End Sub

    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        ' UpdateAll writes the changed rows of every table in the dataset, not only ItemHeadTbl.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub FillByItemUnitToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemUnitToolStripButton.Click
        Try
            ' A failed fill is shown in a message box instead of stopping the form.
            Me.ItemHeadTblTableAdapter.FillByItemUnit(Me.DordaFenDBDataSet.ItemHeadTbl, ItemUnitToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByConvItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByConvItemCodeToolStripButton.Click
        Try
            Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, ConvItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ItemHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellContentClick

    End Sub

    Private Sub ItemHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellEnter
        'Refresh Table
        On Error GoTo L0
        ' The conversion rows are reloaded for the item code in column 1 of the current item row.
        ' Any error before the second On Error jumps quietly to L0, for example when there is no
        ' current row.
        UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, ItemHeadTblDataGridView.CurrentRow.Cells.Item(1).Value)
        'Set cost from the item rate and the converted quantity
        Dim i As Integer = 0
        ' Each conversion row's cost (column 3) is the item rate (item column 4) times the
        ' quantity (conversion column 1). Example: a rate of 2.5 with a quantity of 12 gives 30.
        ' Val returns 0 for text that isn't numeric, so such a row's cost becomes 0.
        For i = 0 To DataGridView1.RowCount - 1 Step 1
            DataGridView1.Rows(i).Cells(3).Value = (Val(ItemHeadTblDataGridView.CurrentRow.Cells.Item(4).Value) * Val(DataGridView1.Rows(i).Cells(1).Value))
        Next
        ' Validate and EndEdit move the grid's edits into the dataset so that Update can send them
        ' to the database.
        Me.Validate()
        Me.UnitConvertionHeadBindingSource.EndEdit()
        ' From here on, errors go to L1, which shows the error description and then falls through
        ' to L0.
        On Error GoTo L1
        Me.UnitConvertionHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        ' Exit Sub keeps a successful save from reaching the message box.
        Exit Sub
L1:
        System.Windows.Forms.MessageBox.Show(Err.Description)
L0:
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim format As String = "{0:n2}" 'n2 indicates to format with 2 decimal points
        ' The label is bound to ConvtedUnit. Text that is empty or not numeric is left as it is.
        Dim convtedValue As Double
        ' Example: "1234.5" is formatted as "1,234.50", and the next line removes the comma to
        ' give "1234.50".
        If Double.TryParse(ConvtedUnitLabel1.Text, convtedValue) Then ConvtedUnitLabel1.Text = String.Format(format, convtedValue) ' convert the string to double
        ConvtedUnitLabel1.Text = ConvtedUnitLabel1.Text.Replace(",", String.Empty) 'Replacing any comma ',' with empty string

        ' Builds a sentence such as "One Box Equals 12.00 Pcs" from the three bound labels.
        detaillbl.Text = "One " & ConvMainUnitLabel1.Text & " Equals " & ConvtedUnitLabel1.Text & " " & ConvUnitOfMessureLabel1.Text
        Dim Writer As New ZXing.BarcodeWriter With {
        .Format = ZXing.BarcodeFormat.CODE_128
    }
        With Writer
            ' PureBarcode draws only the bars, without the readable text underneath.
            .Options.PureBarcode = True
        End With
        ' The barcode encodes column 7 of the current conversion row, the same column EditBtn
        ' sends to ConvBarcode. PrintBarcode later reuses this image.
        PictureBox1.Image = Writer.Write(DataGridView1.CurrentRow.Cells(7).Value)
    End Sub

    Private Sub UnitConversionList_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the border shape over the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' If the filter expression can't be parsed, for example because the typed text contains a
        ' quote, the error jumps to L0 and the previous filter stays in place. A combo value that
        ' matches none of the modes also leaves the filter unchanged.
        On Error GoTo L0
        If ComboBox1.Text = "Item Name Search" Then
            ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'and ItemName Like '%" & TextBox1.Text & "%'"
        End If
        If ComboBox1.Text = "Item Code Search" Then
            ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'and ItemCode Like '%" & TextBox1.Text & "%'"
        End If
        If ComboBox1.Text = "Barcode Scan" Then
            ' Barcode mode needs an exact match. The other modes match any part of the field with
            ' Like and % wildcards.
            ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'and ItemBarcode = '" & TextBox1.Text & "'"
        End If
        If ComboBox1.Text = "Def Language Search" Then
            ItemHeadTblBindingSource.Filter = "ItemUnit = 'Unit Conversion'and ItemNameOthLang Like '%" & TextBox1.Text & "%'"
        End If
        If ComboBox1.Text = "Description Search" Then
            ItemHeadTblBindingSource.Filter = "ItemBatchStatus = 'Enabled'and ItemDescription Like '%" & TextBox1.Text & "%'"
        End If

L0:
    End Sub
    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        'Permission See

        Dim DR21 As SqlDataReader

        ' Reads the PNew permission. When allowed, the item's name, code and rate (columns 0, 1
        ' and 4) are copied into NewUnitConversion before it opens.
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Unit Conversion'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        Dim UVR21 As String

        cmd21.ExecuteNonQuery()
        DR21 = cmd21.ExecuteReader
        If DR21.Read() Then
            UVR21 = DR21(0).ToString()
        End If

        con21.Close()
        If UVR21 = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."

            MsgForm.Show()
            MsgForm.TopMost = True
            Return
        Else
            NewUnitConversion.ConvName1.Text = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value
            NewUnitConversion.ItemCodeTextBox.Text = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
            ' precentcost gets the item rate from column 4, the same column that CellEnter
            ' multiplies to compute conversion costs.
            NewUnitConversion.precentcost.Text = ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
            NewUnitConversion.Show()
            NewUnitConversion.TopMost = True

        End If

    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click

        ' The item code is trimmed to match the LTRIM(RTRIM) comparison in the query below.
        Dim itemCodeValue As String = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value.Trim()

        Try
            Dim alreadyUsed As Boolean = False
            ' SELECT TOP 1 1 returns 1 when any transaction uses this item code and Nothing when
            ' none does, so a non-Nothing result blocks editing. Any exception is swallowed, and
            ' the code then goes on to the permission check.
            Using conTrans As New SqlConnection(Form1.DTConText.Text)
                Using cmdTrans As New SqlCommand("SELECT TOP 1 1 FROM TransactionsTBL WHERE LTRIM(RTRIM(MItemCode)) = @MItemCode", conTrans)
                    cmdTrans.Parameters.AddWithValue("@MItemCode", itemCodeValue)
                    conTrans.Open()
                    alreadyUsed = (cmdTrans.ExecuteScalar() IsNot Nothing)
                End Using
            End Using

            If alreadyUsed Then
                MsgForm.MsgLabel.Text = "Unit conversions cannot be edited because this item is linked to existing transactions."
                MsgForm.Show()
                MsgForm.TopMost = True
                Return
            End If
        Catch ex As Exception
        End Try


        ' Reads the PEdit permission for this user. Only a value of "Block" stops the edit.
        Dim drPe As SqlDataReader

        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Unit Conversion'"
        cmd22.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        Dim UvrPe As String
        cmd22.ExecuteNonQuery()
        drPe = cmd22.ExecuteReader
        If drPe.Read() Then
            UvrPe = drPe(0).ToString()
        End If

        con22.Close()
        If UvrPe = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."

            MsgForm.Show()
            MsgForm.TopMost = True
            Return
        Else
            EditUnitConversion.ConvName1.Text = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value
            EditUnitConversion.ItemCodeTextBox.Text = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
            ' Conversion columns 0 to 8 are copied into the edit form. The unit and the barcode
            ' are also copied into oldbox and oldbarcode, which keep the values as they were
            ' before any edit.
            EditUnitConversion.BoxTxt.Text = DataGridView1.CurrentRow.Cells(0).Value
            EditUnitConversion.oldbox.Text = DataGridView1.CurrentRow.Cells(0).Value
            EditUnitConversion.PcsTxt.Text = DataGridView1.CurrentRow.Cells(1).Value
            EditUnitConversion.UnitCombo.Text = DataGridView1.CurrentRow.Cells(2).Value
            EditUnitConversion.CostTxt.Text = DataGridView1.CurrentRow.Cells(3).Value
            EditUnitConversion.RetailTxt.Text = DataGridView1.CurrentRow.Cells(4).Value
            EditUnitConversion.WholesaleTxt.Text = DataGridView1.CurrentRow.Cells(5).Value
            EditUnitConversion.MRPTxt.Text = DataGridView1.CurrentRow.Cells(6).Value
            EditUnitConversion.ConvBarcode.Text = DataGridView1.CurrentRow.Cells(7).Value
            EditUnitConversion.oldbarcode.Text = DataGridView1.CurrentRow.Cells(7).Value
            EditUnitConversion.ConvNameTxt.Text = DataGridView1.CurrentRow.Cells(8).Value
            EditUnitConversion.precentcost.Text = ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
            EditUnitConversion.Show()
            EditUnitConversion.TopMost = True

        End If

    End Sub

    ''' <summary>
    ''' Deletion requires the PDelete permission, and then requires that no transaction uses this
    ''' unit (column 0) with this item code.
    ''' </summary>
    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        Dim dr23 As SqlDataReader

        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Unit Conversion'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        Dim UVR23 As String

        cmd23.ExecuteNonQuery()
        dr23 = cmd23.ExecuteReader
        If dr23.Read() Then
            UVR23 = dr23(0).ToString()
        End If

        con23.Close()
        If UVR23 = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."

            MsgForm.Show()
            MsgForm.TopMost = True
            Return
        Else
            '///////////////////transaction see
            Dim dr2 As SqlDataReader
            Dim Transaction2 As String
            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select MUnit FROM TransactionsTBL WHERE MUnit = @MUnit and MItemCode = @MItemCode"
            cmd2.Parameters.AddWithValue("@MUnit", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
            cmd2.Parameters.AddWithValue("@MItemCode", Convert.ToString(ItemHeadTblDataGridView.CurrentRow.Cells(1).Value))
            cmd2.ExecuteNonQuery()
            dr2 = cmd2.ExecuteReader
            If dr2.Read Then
                Transaction2 = dr2(0).ToString
            End If
            con2.Close()

            ' When no transaction row is found, Transaction2 stays Nothing, which compares equal
            ' to "", so the delete goes ahead.
            If Transaction2 <> "" Then
                MsgForm.MsgLabel.Text = "Cant Delete, This Unit connected with Transactions."
                MsgForm.Show()

                MsgForm.TopMost = True
                Return
            End If
            'Delete query
            con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If con6.State = ConnectionState.Open Then
                con6.Close()
            End If
            con6.Open()
            cmd6 = con6.CreateCommand
            cmd6.CommandType = CommandType.Text
            cmd6.CommandText = "delete FROM UnitConvertionHead where ConvMainUnit = @ConvMainUnit and ConvItemCode = @ConvItemCode"
            cmd6.Parameters.AddWithValue("@ConvMainUnit", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
            cmd6.Parameters.AddWithValue("@ConvItemCode", Convert.ToString(ItemHeadTblDataGridView.CurrentRow.Cells(1).Value))
            cmd6.ExecuteNonQuery()
            con6.Close()

            'Refresh Table
            On Error GoTo L0
            UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.UnitConvertionHeadTableAdapter.FillByConvItemCode(Me.DordaFenDBDataSet.UnitConvertionHead, ItemHeadTblDataGridView.CurrentRow.Cells.Item(1).Value)
L0:
        End If
    End Sub

    Private Sub PrintBarcode_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles PrintBarcode.LinkClicked

        ' Every row in BarcodeImageTbl is cleared first, so after the save below the table holds
        ' only the current conversion's barcode image.
        conb.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If conb.State = ConnectionState.Open Then
            conb.Close()
        End If
        conb.Open()
        cmdb = conb.CreateCommand
        cmdb.CommandType = CommandType.Text
        cmdb.CommandText = "delete FROM BarcodeImageTbl"
        cmdb.ExecuteNonQuery()
        conb.Close()

        BarcodeImageTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BarcodeImageTblTableAdapter.Fill(Me.DordaFenDBDataSet.BarcodeImageTbl)

        ' Adds one empty row. The bound picture box then shows the barcode drawn in
        ' DataGridView1_CellEnter.
        Me.BarcodeImageTblBindingSource.AddNew()

        BarcodePICPictureBox.Image = PictureBox1.Image

        ' Validate and EndEdit move the bound image into the new row before Update writes it to
        ' the database.
        Me.Validate()
        Me.BarcodeImageTblBindingSource.EndEdit()
        Me.BarcodeImageTblTableAdapter.Update(Me.DordaFenDBDataSet)

        ' The barcode form opens with the item code and the conversion barcode, after the image
        ' row has been saved.
        BarcodeConversion.ItemCodeTxt.Text = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
        BarcodeConversion.ConversionBarcodeTXT.Text = ConvBarcodeLabel1.Text
        BarcodeConversion.Show()
        BarcodeConversion.TopMost = True

    End Sub
End Class
