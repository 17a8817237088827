' Lets a user search the item list, pick one item, see its net stock per enabled branch and per
' stock location, and submit a stock order request for it to another branch, another location or a
' supplier. Typing in SearchText2 filters the item grid, and Enter calls SelectItem. SelectItem
' loads that item's transactions and runs BranchStockCheck, LocationStockCheck and
' SupplierSelection in turn. All three reuse the one TransactionsTBLBindingSource by rewriting its
' Filter, so only the last filter set stays in place. The tab Enter handlers set SelectTxt, and
' SubmitBtn_Click reads it to choose BranchPost, LocationPost or SupplierPost; each post clears
' the item, quantity and note fields afterwards.
Imports System.IO
Imports System.Data.SqlClient


Public Class StockTransferRequestForm

    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner at the moment of the press.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' Keeps the grabbed point under the cursor: with Left 100 and the cursor at X 150 on press,
    ''' mousex is 50, so moving the cursor to X 300 puts Left at 250.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True  'Sets drag to true
        mousex = Cursor.Position.X - Me.Left   'Sets mousex (x position of mouse) to the x co-ords of mouse - x co-ords of the form
        mousey = Cursor.Position.Y - Me.Top
        'Sets mousey  to the y co-ords of mouse - y co-ords of the form
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False 'Sets drag to False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Validate commits any pending control edit, EndEdit pushes the current item row into the
    ''' dataset, then UpdateAll writes the changes of every adapter in the manager; skipping EndEdit
    ''' could leave the edited row out of the save.
    ''' </summary>
    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Computes each branch's net stock of the selected item as the sum of column 2 minus the sum
    ''' of column 3 over that item's transactions for the branch, writes it to column 1 of the
    ''' branch row, then totals column 1 into the first tab's caption. It reads the rows shown by
    ''' TransactionsTBLDataGridView after setting the filter, so it depends on that grid showing the
    ''' filtered binding source.
    ''' </summary>
    Private Function BranchStockCheck() As String

        ' Holds the number of rows in the branch grid, including the new-row placeholder, which
        ' the loop skips.
        Dim columncount As Integer = Me.BranchHeadTblDataGridView.RowCount
        BranchHeadTblBindingSource.MoveFirst()

        For BC As Integer = 0 To columncount - 1
            If Me.BranchHeadTblDataGridView.Rows(BC).IsNewRow Then Continue For
            ' Single quotes are doubled so that a branch or item name containing an apostrophe
            ' does not end the string literal inside the filter expression.
            Dim sBranch As String = Me.BranchHeadTblDataGridView.Rows(BC).Cells(0).Value.ToString().Replace("'", "''")
            Dim sItemCode As String = SelectedItem.Text.Replace("'", "''")

            TransactionsTBLBindingSource.Filter = $"MItemCode = '{sItemCode}' AND MBranch = '{sBranch}'"

            Dim sumAddQty As Decimal = 0
            Dim sumLessQty As Decimal = 0

            For Each row As DataGridViewRow In TransactionsTBLDataGridView.Rows
                If row.IsNewRow Then Continue For

                ' DBNull and blank cells are skipped and count as zero; rows (add 10, less blank)
                ' and (add blank, less 3) give 10 - 3 = 7.
                If Not IsDBNull(row.Cells(2).Value) AndAlso Not String.IsNullOrWhiteSpace(row.Cells(2).Value.ToString()) Then
                    sumAddQty += Convert.ToDecimal(row.Cells(2).Value)
                End If

                If Not IsDBNull(row.Cells(3).Value) AndAlso Not String.IsNullOrWhiteSpace(row.Cells(3).Value.ToString()) Then
                    sumLessQty += Convert.ToDecimal(row.Cells(3).Value)
                End If

            Next

            ' Column 1 of the branch row receives the net figure, and the loop below sums that
            ' column.
            Me.BranchHeadTblDataGridView.Rows(BC).Cells(1).Value = sumAddQty - sumLessQty


        Next

        Dim totalStock As Decimal = 0

        ' Rows whose column 1 was never set are skipped; branch values 7 and -2.5 give a caption
        ' of "Branch : 4.50", because "N2" formats with two decimals in the current culture.
        For Each dgvRow As DataGridViewRow In BranchHeadTblDataGridView.Rows
            If dgvRow.IsNewRow OrElse dgvRow.Cells(1).Value Is Nothing Then Continue For

            Dim qty As Decimal = Convert.ToDecimal(dgvRow.Cells(1).Value)
            totalStock += qty
        Next
        TabControl1.TabPages(0).Text = "Branch : " & totalStock.ToString("N2")

    End Function
    ''' <summary>
    ''' Does the same per stock location, filtering on MStkLocation and writing the result to the
    ''' second tab's caption, but first removes rows that repeat a location value.
    ''' </summary>
    Private Function LocationStockCheck() As String

        Dim seenValues As New HashSet(Of String)()

        ' Walks from the bottom so that RemoveAt only shifts rows already visited; for each
        ' repeated value the lowest row is kept and the ones above it are removed.
        For i As Integer = StockLocationHeadDataGridView.Rows.Count - 1 To 0 Step -1
            If StockLocationHeadDataGridView.Rows(i).IsNewRow Then Continue For

            ' An empty cell gives Nothing, which the HashSet also stores, so several empty rows
            ' collapse to one.
            Dim cellValue As String = StockLocationHeadDataGridView.Rows(i).Cells(0).Value?.ToString()

            If seenValues.Contains(cellValue) Then
                StockLocationHeadDataGridView.Rows.RemoveAt(i)
            Else
                seenValues.Add(cellValue)
            End If
        Next
        ' The row count is read after the removals, so the loop below covers only the rows that
        ' remain.
        Dim columncount As Integer = Me.StockLocationHeadDataGridView.RowCount
        Dim sItemCode As String = SelectedItem.Text.Replace("'", "''")
        For LC As Integer = 0 To columncount - 1
            If StockLocationHeadDataGridView.Rows(LC).IsNewRow Then Continue For
            ' For an empty cell the null-conditional chain yields Nothing, which the interpolation
            ' renders as an empty string, so the filter then matches MStkLocation = ''.
            Dim sLocation As String = StockLocationHeadDataGridView.Rows(LC).Cells(0).Value?.ToString()?.Replace("'", "''")
            TransactionsTBLBindingSource.Filter = $"MItemCode = '{sItemCode}' AND MStkLocation = '{sLocation}'"

            Dim sumAddQty As Decimal = 0
            Dim sumLessQty As Decimal = 0
            For Each row As DataGridViewRow In TransactionsTBLDataGridView.Rows
                If row.IsNewRow Then Continue For
                Dim addQtyCell As Decimal = 0
                Dim lessQtyCell As Decimal = 0

                ' Convert value to Decimal if not empty
                If Not IsDBNull(row.Cells(2).Value) AndAlso row.Cells(2).Value.ToString() <> "" Then
                    addQtyCell = Convert.ToDecimal(row.Cells(2).Value)
                End If

                If Not IsDBNull(row.Cells(3).Value) AndAlso row.Cells(3).Value.ToString() <> "" Then
                    lessQtyCell = Convert.ToDecimal(row.Cells(3).Value)
                End If

                ' Add to total
                sumAddQty += addQtyCell
                sumLessQty += lessQtyCell
            Next
            ' Net stock for this location, summed into the tab caption below.
            StockLocationHeadDataGridView.Rows(LC).Cells(1).Value = sumAddQty - sumLessQty
        Next

        Dim totalStock As Decimal = 0

        For Each dgvRow As DataGridViewRow In StockLocationHeadDataGridView.Rows
            If dgvRow.IsNewRow OrElse dgvRow.Cells(1).Value Is Nothing Then Continue For

            Dim qty As Decimal = Convert.ToDecimal(dgvRow.Cells(1).Value)
            totalStock += qty
        Next
        ' Example: locations at 5 and 12.25 give "Location : 17.25".
        TabControl1.TabPages(1).Text = "Location : " & totalStock.ToString("N2")
    End Function
    ''' <summary>
    ''' Pre-fills the supplier box from the item's most recent purchase, meaning the last row of the
    ''' binding source's current order among the Purchase transactions. Column 6 is the value taken;
    ''' when there is no such row, or the value is null, the box shows the placeholder text
    ''' "Supplier".
    ''' </summary>
    Private Function SupplierSelection() As String
        Dim sItemCode As String = SelectedItem.Text.Replace("'", "''")
        TransactionsTBLBindingSource.Filter = $"MItemCode = '{sItemCode}' AND MVoucherType = 'Purchase'"
        ' MoveLast makes that row the grid's current row; with no matching rows CurrentRow can be
        ' Nothing, which the check below handles.
        Me.TransactionsTBLBindingSource.MoveLast()
        If TransactionsTBLDataGridView.CurrentRow IsNot Nothing AndAlso
    Not IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(6).Value) AndAlso
    Not TransactionsTBLDataGridView.CurrentRow.Cells(6).Value Is Nothing Then
            RToSupplierCMB.Text = TransactionsTBLDataGridView.CurrentRow.Cells(6).Value.ToString()
        Else
            RToSupplierCMB.Text = "Supplier"
        End If


    End Function

    ''' <summary>
    ''' Copies the code (column 0), name (column 1) and barcode (column 2) of the item grid's
    ''' current row into the request fields, so it needs a current row; the KeyDown handler checks
    ''' for one before calling. After it returns, the transaction filter is the Purchase filter set
    ''' by SupplierSelection.
    ''' </summary>
    Public Function SelectItem() As String
        SelectedItem.Text = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value

        RitemCodeLBL.Text = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value
        RitemTxt.Text = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
        RBarcodeLBL.Text = ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
        ItemHeadTblDataGridView.Visible = False
        ' Clearing the search text raises SearchText2_TextChanged, which resets the item filter to
        ' match-all and keeps the grid hidden.
        SearchText2.Text = ""
        Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only this item's transactions are loaded; the three checks below then filter them in
        ' memory by branch, location and voucher type.
        Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, SelectedItem.Text)
        BranchStockCheck()
        LocationStockCheck()
        SupplierSelection()

    End Function
    ''' <summary>
    ''' Inserts one StockOrderRequest row for a branch-to-branch request, leaving the location and
    ''' supplier columns as empty strings and setting the status to "Requested" and the selected
    ''' flag to "No". ORNotes gets a multi-line summary of the request followed by the user's note.
    ''' Afterwards it clears the item, quantity and note fields and shows "Order Submitted." in
    ''' MsgForm.
    ''' </summary>
    Private Function BranchPost() As String

        ' Connects with the main frame's connection text plus Persist Security Info=True, while
        ' SelectItem and the load handler read Form1.DTConText.
        Using con As New Data.SqlClient.SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
        If con.State = Data.ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        Using cmd As New Data.SqlClient.SqlCommand("
    INSERT INTO StockOrderRequest (
        ORDate, ORTime, ORUser, OREmployee, ORBranch,
        ORLocation, ORToBranch, ORToLocation, ORToSupplier, OrItmName, ORItemCode, ORBarcode, ORReqQty, ORStatus, ORNotes, ORSelected
    )
    VALUES (
        @OORDate, @OORTime, @OORUser, @OOREmployee, @OORBranch,
        @OORLocation, @OORToBranch, @OORToLocation, @OORToSupplier, @OOrItmName, @OORItemCode, @OORBarcode, @OORReqQty, @OORStatus, @OORNotes, @OORSelected
    )", con)
            With cmd.Parameters
                ' SqlDbType.Date stores only the date part of the picker's value; the time goes
                ' separately as the RTimeLBL text.
                .Add("@OORDate", SqlDbType.Date).Value = RDate.Value
                .Add("@OORTime", SqlDbType.VarChar).Value = RTimeLBL.Text
                .Add("@OORUser", SqlDbType.VarChar).Value = UserLBL.Text
                .Add("@OOREmployee", SqlDbType.VarChar).Value = REmployeeCombo.Text
                .Add("@OORBranch", SqlDbType.VarChar).Value = RNeededBranchCmb.Text
                .Add("@OORLocation", SqlDbType.VarChar).Value = ""
                .Add("@OORToBranch", SqlDbType.VarChar).Value = RToBranchcmb.Text
                .Add("@OORToLocation", SqlDbType.VarChar).Value = ""
                .Add("@OORToSupplier", SqlDbType.VarChar).Value = ""
                .Add("@OOrItmName", SqlDbType.VarChar).Value = RitemTxt.Text
                .Add("@OORItemCode", SqlDbType.VarChar).Value = RitemCodeLBL.Text
                .Add("@OORBarcode", SqlDbType.VarChar).Value = RBarcodeLBL.Text
                ' The quantity goes in as text and is converted to Money when the command runs;
                ' RQtyTxt_KeyPress limits typed input to digits and one dot, and SubmitBtn_Click
                ' rejects an empty value.
                .Add("@OORReqQty", SqlDbType.Money).Value = RQtyTxt.Text
                .Add("@OORStatus", SqlDbType.VarChar).Value = "Requested"
                .Add("@OORSelected", SqlDbType.VarChar).Value = "No"
                Dim RNoteTxt1 = RNoteTxt.Text
                ' The summary starts with a line such as "Requested - Date : <date>, Time :
                ' <time>", then adds one labelled line per field and a blank line before "To
                ' Branch". The user's own note comes next, followed by a dashed separator line.
                Dim RNoteTxt2 As String = "Requested - Date : " & RDate.Text & ", Time : " & RTimeLBL.Text & vbCrLf & "User : " & UserLBL.Text & vbCrLf & "Employee : " & REmployeeCombo.Text & vbCrLf & "Branch : " & RNeededBranchCmb.Text & vbCrLf & "Item : " & RitemTxt.Text & vbCrLf & "Barcode : " & RBarcodeLBL.Text & vbCrLf & "Item Code : " & RitemCodeLBL.Text & vbCrLf & "Qty : " & RQtyTxt.Text & vbCrLf & vbCrLf & "To Branch : " & RToBranchcmb.Text & vbCrLf & vbCrLf & RNoteTxt1 & vbCrLf & "-------------------------------------------------------"
                .Add("@OORNotes", SqlDbType.VarChar).Value = RNoteTxt2
            End With

            ' ExecuteNonQuery returns the number of rows affected, and a single-row insert should
            ' return 1; any other count shows "Error" in MsgForm.
            If cmd.ExecuteNonQuery = 1 Then
            Else
                MsgForm.MsgLabel.Text = "Error"
                MsgForm.Show()
                MsgForm.TopMost = True
            End If
            con.Close()
        End Using
        End Using
        RitemTxt.Text = ""
        RitemCodeLBL.Text = ""
        RBarcodeLBL.Text = ""
        RQtyTxt.Text = ""
        RNoteTxt.Text = ""
        MsgForm.MsgLabel.Text = "Order Submitted."
        MsgForm.Show()
        MsgForm.TopMost = True
    End Function
    ''' <summary>
    ''' Same insert as BranchPost, but fills ORLocation and ORToLocation from the location combos,
    ''' leaves both branch columns empty and shows "Requested" afterwards.
    ''' </summary>
    Private Function LocationPost() As String
        Using con As New Data.SqlClient.SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
        If con.State = Data.ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        Using cmd As New Data.SqlClient.SqlCommand("
        INSERT INTO StockOrderRequest (
            ORDate, ORTime, ORUser, OREmployee, ORBranch,
            ORLocation, ORToBranch, ORToLocation, ORToSupplier, OrItmName, ORItemCode, ORBarcode, ORReqQty, ORStatus, ORNotes, ORSelected
        )
        VALUES (
            @OORDate, @OORTime, @OORUser, @OOREmployee, @OORBranch,
            @OORLocation, @OORToBranch, @OORToLocation, @OORToSupplier, @OOrItmName, @OORItemCode, @OORBarcode, @OORReqQty, @OORStatus, @OORNotes, @OORSelected
        )", con)
            With cmd.Parameters
                .Add("@OORDate", SqlDbType.Date).Value = RDate.Value
                .Add("@OORTime", SqlDbType.VarChar).Value = RTimeLBL.Text
                .Add("@OORUser", SqlDbType.VarChar).Value = UserLBL.Text
                .Add("@OOREmployee", SqlDbType.VarChar).Value = REmployeeCombo.Text
                .Add("@OORBranch", SqlDbType.VarChar).Value = ""
                .Add("@OORLocation", SqlDbType.VarChar).Value = RNeededLocationCmb.Text
                .Add("@OORToBranch", SqlDbType.VarChar).Value = ""
                .Add("@OORToLocation", SqlDbType.VarChar).Value = RToLocationCmb.Text
                .Add("@OORToSupplier", SqlDbType.VarChar).Value = ""
                .Add("@OOrItmName", SqlDbType.VarChar).Value = RitemTxt.Text
                .Add("@OORItemCode", SqlDbType.VarChar).Value = RitemCodeLBL.Text
                .Add("@OORBarcode", SqlDbType.VarChar).Value = RBarcodeLBL.Text
                .Add("@OORReqQty", SqlDbType.Money).Value = RQtyTxt.Text
                .Add("@OORStatus", SqlDbType.VarChar).Value = "Requested"
                .Add("@OORSelected", SqlDbType.VarChar).Value = "No"
                Dim RNoteTxt1 = RNoteTxt.Text
                ' The summary labels the lines "Location" and "To Location" to match the
                ' location-mode columns.
                Dim RNoteTxt2 As String = "Requested - Date : " & RDate.Text & ", Time : " & RTimeLBL.Text & vbCrLf & "User : " & UserLBL.Text & vbCrLf & "Employee : " & REmployeeCombo.Text & vbCrLf & "Location : " & RNeededLocationCmb.Text & vbCrLf & "Item : " & RitemTxt.Text & vbCrLf & "Barcode : " & RBarcodeLBL.Text & vbCrLf & "Item Code : " & RitemCodeLBL.Text & vbCrLf & "Qty : " & RQtyTxt.Text & vbCrLf & vbCrLf & "To Location : " & RToLocationCmb.Text & vbCrLf & vbCrLf & RNoteTxt1 & vbCrLf & "-------------------------------------------------------"
                .Add("@OORNotes", SqlDbType.VarChar).Value = RNoteTxt2
            End With

            If cmd.ExecuteNonQuery = 1 Then
            Else
                MsgForm.MsgLabel.Text = "Error"
                MsgForm.Show()
                MsgForm.TopMost = True
            End If

            con.Close()
        End Using
        End Using

        RitemTxt.Text = ""
        RitemCodeLBL.Text = ""
        RBarcodeLBL.Text = ""
        RQtyTxt.Text = ""
        RNoteTxt.Text = ""
        MsgForm.MsgLabel.Text = "Requested"
        MsgForm.Show()
        MsgForm.TopMost = True
    End Function
    ''' <summary>
    ''' Same insert as BranchPost, but records the needed branch as ORBranch and the supplier box as
    ''' ORToSupplier, leaving the location and destination-branch columns empty.
    ''' </summary>
    Private Function SupplierPost() As String

        Using con As New Data.SqlClient.SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
        If con.State = Data.ConnectionState.Open Then
            con.Close()
        End If
        con.Open()
        Using cmd As New Data.SqlClient.SqlCommand("
        INSERT INTO StockOrderRequest (
            ORDate, ORTime, ORUser, OREmployee, ORBranch,
            ORLocation, ORToBranch, ORToLocation, ORToSupplier, OrItmName, ORItemCode, ORBarcode, ORReqQty, ORStatus, ORNotes, ORSelected
        )
        VALUES (
            @OORDate, @OORTime, @OORUser, @OOREmployee, @OORBranch,
            @OORLocation, @OORToBranch, @OORToLocation, @OORToSupplier, @OOrItmName, @OORItemCode, @OORBarcode, @OORReqQty, @OORStatus, @OORNotes, @OORSelected
        )", con)
            With cmd.Parameters
                .Add("@OORDate", SqlDbType.Date).Value = RDate.Value
                .Add("@OORTime", SqlDbType.VarChar).Value = RTimeLBL.Text
                .Add("@OORUser", SqlDbType.VarChar).Value = UserLBL.Text
                .Add("@OOREmployee", SqlDbType.VarChar).Value = REmployeeCombo.Text
                .Add("@OORBranch", SqlDbType.VarChar).Value = RNeededBranchCmb.Text
                .Add("@OORLocation", SqlDbType.VarChar).Value = ""
                .Add("@OORToBranch", SqlDbType.VarChar).Value = ""
                .Add("@OORToLocation", SqlDbType.VarChar).Value = ""
                ' Holds whatever RToSupplierCMB shows, which SupplierSelection sets to the item's
                ' last purchase supplier or to the text "Supplier".
                .Add("@OORToSupplier", SqlDbType.VarChar).Value = RToSupplierCMB.Text
                .Add("@OOrItmName", SqlDbType.VarChar).Value = RitemTxt.Text
                .Add("@OORItemCode", SqlDbType.VarChar).Value = RitemCodeLBL.Text
                .Add("@OORBarcode", SqlDbType.VarChar).Value = RBarcodeLBL.Text
                .Add("@OORReqQty", SqlDbType.Money).Value = RQtyTxt.Text
                .Add("@OORStatus", SqlDbType.VarChar).Value = "Requested"
                .Add("@OORSelected", SqlDbType.VarChar).Value = "No"
                Dim RNoteTxt1 = RNoteTxt.Text
                Dim RNoteTxt2 As String = "Requested - Date : " & RDate.Text & ", Time : " & RTimeLBL.Text & vbCrLf & "User : " & UserLBL.Text & vbCrLf & "Employee : " & REmployeeCombo.Text & vbCrLf & "Branch : " & RNeededBranchCmb.Text & vbCrLf & "Item : " & RitemTxt.Text & vbCrLf & "Barcode : " & RBarcodeLBL.Text & vbCrLf & "Item Code : " & RitemCodeLBL.Text & vbCrLf & "Qty : " & RQtyTxt.Text & vbCrLf & vbCrLf & "To Supplier : " & RToSupplierCMB.Text & vbCrLf & vbCrLf & RNoteTxt1 & vbCrLf & "-------------------------------------------------------"
                .Add("@OORNotes", SqlDbType.VarChar).Value = RNoteTxt2
            End With

            If cmd.ExecuteNonQuery = 1 Then
            Else
                MsgForm.MsgLabel.Text = "Error"
                MsgForm.Show()
                MsgForm.TopMost = True
            End If
            con.Close()
        End Using
        End Using
        RitemTxt.Text = ""
        RitemCodeLBL.Text = ""
        RBarcodeLBL.Text = ""
        RQtyTxt.Text = ""
        RNoteTxt.Text = ""
        MsgForm.MsgLabel.Text = "Requested"
        MsgForm.Show()
        MsgForm.TopMost = True
    End Function
    ''' <summary>
    ''' Points each table adapter at Form1.DTConText before filling it, restores the saved item
    ''' search mode and sets the default request fields. It starts in Branch mode.
    ''' </summary>
    Private Sub StockTransferRequestForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' Only enabled branches reach the branch grid, so BranchStockCheck computes stock only for
        ' them.
        Me.BranchHeadTblBindingSource.Filter = "BranchIsEnable = 'Enable'"
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)
        Dim mpath, sfile As String

        '<<<<<DEFAULT SELECTION SHOWN IN COMBOBOX>>>>>>>>
        On Error GoTo L0
        ' Reads the saved search mode from the first line of LSTItemSearch.dll in the application
        ' folder; if the file is missing or cannot be read, On Error jumps to L0.
        mpath = My.Application.Info.DirectoryPath
        sfile = mpath & "\LSTItemSearch.dll"
        Dim reader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(sfile)
        Dim fileLine As String = reader.ReadLine()
        Dim searchsettingsTXT As String = fileLine
        ' ReadLine returns Nothing on an empty file, and Visual Basic compares Nothing equal to
        ' "", so both an empty file and an empty first line leave the combobox unchanged.
        Select Case (searchsettingsTXT)
            Case ""
            Case Else
                ItemSearchModeComboBox.Text = searchsettingsTXT
        End Select
        reader.Close()
L0:
        ' Falls back to name search when neither the file nor the designer supplied a mode.
        If ItemSearchModeComboBox.Text = "" Then
            ItemSearchModeComboBox.Text = "Item Name Search"
        End If
        SearchText2.Focus()

        RDate.Value = Date.Today
        UserLBL.Text = MdiMainFrm.UserLBL.Text
        ' Two ledger binding sources are narrowed, one to Employee ledgers and the other to
        ' Supplier ledgers.
        Me.LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Employee'"
        Me.LedgerHeadTblBindingSource1.Filter = "LedLedgerType = 'Supplier'"
        RNeededBranchCmb.Text = MdiMainFrm.branchlbl.Text
        ' The needed-branch combo can be edited only when the main frame's branch label is
        ' enabled.
        If MdiMainFrm.branchlbl.Enabled = True Then
            RNeededBranchCmb.Enabled = True
        Else
            RNeededBranchCmb.Enabled = False
        End If
        ' Sets the same state as TabPage1_Enter, so SubmitBtn_Click has a mode before any tab
        ' Enter event has fired.
        SelectTxt.Text = "Branch"
        RNeededBranchCmb.Visible = True
        RNeededLocationCmb.Visible = False

    End Sub
    ''' <summary>
    ''' Wraps each special character in brackets so that the filter's LIKE pattern treats it as
    ''' plain text, and doubles quotes for the string literal. The "[" replacement must run first:
    ''' "a%b" becomes "a[%]b", whereas escaping "[" afterwards would turn it into "a[[]%]b".
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        value = value.Replace("[", "[[]")
        value = value.Replace("'", "''")
        value = value.Replace("%", "[%]")
        value = value.Replace("*", "[*]")
        value = value.Replace("_", "[_]")
        value = value.Replace("#", "[#]")
        Return value
    End Function
    ''' <summary>
    ''' Rebuilds the item filter on every keystroke: barcode mode uses an exact match with only
    ''' quotes doubled, and every other listed mode uses a substring LIKE on its column. An unlisted
    ''' mode leaves the previous filter in place, and any error jumps to L14, which shows a message.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        On Error GoTo L14
        Dim s1 As String = SearchText2.Text
        Dim s2 As String = EscapeLikeValue(s1)

        Select Case ItemSearchModeComboBox.Text
            Case "Item Name Search"
                Me.ItemHeadTblBindingSource.Filter = "ItemName LIKE '%" & s2 & "%'"
            Case "Anywhere Search"
                Me.ItemHeadTblBindingSource.Filter = "ItemAnywareSearch LIKE '%" & s2 & "%'"
            Case "Item Code Search"
                Me.ItemHeadTblBindingSource.Filter = "ItemCode LIKE '%" & s2 & "%'"
            Case "Barcode Scan"
                Me.ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & s1.Replace("'", "''") & "'"
            Case "Def Language Search"
                Me.ItemHeadTblBindingSource.Filter = "ItemNameOthLang LIKE '%" & s2 & "%'"
            Case "Description Search"
                Me.ItemHeadTblBindingSource.Filter = "ItemDescription LIKE '%" & s2 & "%'"
            Case "Tax Class / HSN Search"
                Me.ItemHeadTblBindingSource.Filter = "ItemTAXClass LIKE '%" & s2 & "%'"
        End Select

        ' The result grid is shown only while there is search text.
        ItemHeadTblDataGridView.Visible = (s1 <> "")
        Exit Sub
L14:
        MsgForm.MsgLabel.Text = "Search failed. Please check your input."
        MsgForm.Show()
        MsgForm.TopMost = True
    End Sub
    ''' <summary>
    ''' Down moves focus into the item results, and Enter picks the current result, but only while
    ''' the grid is visible and has a current row, which is the precondition SelectItem needs.
    ''' </summary>
    Private Sub StockTransferRequestForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Down Then
            ItemHeadTblDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Enter Then
            If ItemHeadTblDataGridView.Visible AndAlso ItemHeadTblDataGridView.CurrentRow IsNot Nothing Then
                SelectItem()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads transactions for whatever code is typed in the toolbar box, and shows any error as a
    ''' message box instead of letting it propagate.
    ''' </summary>
    Private Sub FillByMItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMItemCodeToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, Me.MItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' A 12-hour clock with AM/PM, such as "03:07:09 PM"; this text is what the posts store as
        ' ORTime.
        RTimeLBL.Text = DateTime.Now.ToString("hh:mm:ss tt")
    End Sub
    Private Sub BranchHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles BranchHeadTblDataGridView.CellEnter
        ' Entering any cell makes that row's column 0 the destination branch, so clicking a branch
        ' in the stock grid chooses where to send the request.
        RToBranchcmb.Text = BranchHeadTblDataGridView.CurrentRow.Cells(0).Value
    End Sub
    Private Sub StockLocationHeadDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles StockLocationHeadDataGridView.CellEnter
        ' The same applies to locations: the entered row's column 0 becomes the destination
        ' location.
        RToLocationCmb.Text = StockLocationHeadDataGridView.CurrentRow.Cells(0).Value
    End Sub
    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()

    End Sub
    ''' <summary>
    ''' The tab Enter handlers set SelectTxt, the mode that SubmitBtn_Click dispatches on, and show
    ''' the matching source combo.
    ''' </summary>
    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        SelectTxt.Text = "Branch"
        RNeededBranchCmb.Visible = True
        RNeededLocationCmb.Visible = False
    End Sub
    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        SelectTxt.Text = "Location"
        RNeededBranchCmb.Visible = False
        RNeededLocationCmb.Visible = True
    End Sub
    ''' <summary>
    ''' Supplier mode shows the branch combo because SupplierPost records RNeededBranchCmb as the
    ''' requesting branch.
    ''' </summary>
    Private Sub TabPage3_Enter(sender As Object, e As EventArgs) Handles TabPage3.Enter
        SelectTxt.Text = "Supplier"
        RNeededBranchCmb.Visible = True
        RNeededLocationCmb.Visible = False
    End Sub
    ''' <summary>
    ''' Requires item name, code, barcode and quantity to be filled, then posts according to
    ''' SelectTxt. Branch and location modes refuse a request whose source equals its destination,
    ''' while supplier mode has no such check. SelectTxt holds a single value, so at most one of the
    ''' three blocks runs.
    ''' </summary>
    Private Sub SubmitBtn_Click(sender As Object, e As EventArgs) Handles SubmitBtn.Click


        If RitemTxt.Text = "" Or RitemCodeLBL.Text = "" Or RBarcodeLBL.Text = "" Or RQtyTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please fill completely"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            If SelectTxt.Text = "Branch" Then
                If (RToBranchcmb.Text = RNeededBranchCmb.Text) Then
                    MsgForm.MsgLabel.Text = "Source and destination branches must be different."
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    BranchPost()

                End If
            End If
            If SelectTxt.Text = "Location" Then
                If (RToLocationCmb.Text = RNeededLocationCmb.Text) Then
                    MsgForm.MsgLabel.Text = "Source and destination locations must be different."
                    MsgForm.Show()
                    MsgForm.TopMost = True
                Else
                    LocationPost()
                End If
            End If
            If SelectTxt.Text = "Supplier" Then
                SupplierPost()
            End If
        End If

    End Sub
    Private Sub StockTransferRequestForm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole form from its top-left corner each time the
        ' form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Lets through control keys such as Backspace, digits, and a single dot: with "12." already
    ''' typed, another "." is rejected.
    ''' </summary>
    Private Sub RQtyTxt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RQtyTxt.KeyPress
        Dim textBox As TextBox = DirectCast(sender, TextBox)

        If Char.IsControl(e.KeyChar) Then Exit Sub ' allow control keys

        If e.KeyChar = "."c Then
            If textBox.Text.Contains(".") Then
                e.Handled = True
            End If
        Else
            If Not Char.IsDigit(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
End Class
