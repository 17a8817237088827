' Runs the order-taking screen's handlers for choosing a section, cancelling or shifting orders,
' saving category sections, and building a searchable grid of item buttons. Most handlers set the
' table adapter's connection string from Form1.DTConText.Text before each fill, reload orders
' still marked "Serving" for the section that is current in KOT_OrderSectionHeadDataGridView, then
' switch tabs and show or hide the billing radio buttons. ReturnBack and VisibleRadio hold that
' shared reload-and-toggle logic, and other handlers call them after changing data. Cancel and
' shift handlers first check a permission text box and open the supervisory password form when it
' reads "Block".
Imports System.Data.SqlClient
Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

#Region "BTN Click Events"


    Private Sub BtnItmPlatforms_Click(sender As Object, e As EventArgs)


        ' The button's Tag holds the section key, which is matched against the first cell of each
        ' section-head row.
        Dim btn As Button = DirectCast(sender, Button)
        Dim selectedSection As String = btn.Tag.ToString()

        ' Find highlighted section in KOT_OrderSectionHeadDataGridView
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows
            If row.IsNewRow Then Continue For
            ' Highlight row matching selected section
            If row.Cells(0).Value.ToString() = selectedSection Then
                ' Clearing the selection and moving CurrentCell makes the matched row the
                ' CurrentRow, which the fill below reads. If no row matches, whatever row was
                ' already current is used.
                KOT_OrderSectionHeadDataGridView.ClearSelection()
                row.Selected = True
                KOT_OrderSectionHeadDataGridView.CurrentCell = row.Cells(0)
                Exit For
            End If
        Next

        ' The connection string is assigned before every fill so the adapter uses the connection
        ' held on Form1.
        KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value, "Serving")

        TabControl1.SelectedTab = ProcessingTab

        ' Runs after the "Serving" orders are loaded, so that RowCount below reflects the grid
        ' once MakeOrderCompleted has run.
        MakeOrderCompleted()

        If KOT_OrdersV2DataGridView.RowCount = 0 Then
            TabControl2.SelectedTab = OrderingTab

            ColorRows()

        Else

            ' When the section has open orders, only bill-to-selected is offered, docked to fill
            ' the panel. This overrides what VisibleRadio just set.
            TabControl2.SelectedTab = GetStartTab
            CenterPanel()

            VisibleRadio()
            RadioButton1.Visible = False
            BilltoAll.Visible = False
            RadioButton2.Visible = True
            BilltoSelectedBtn.Visible = True
            BilltoSelectedBtn.Dock = DockStyle.Fill

        End If

    End Sub


    Private Sub KBD_Btn_Click(sender As Object, e As EventArgs) Handles KBD_Btn.Click
        ' Set Process name to OSK
        Process.Start("C:\Windows\System32\OSK.EXE")
    End Sub

    ''' <summary>
    ''' Reloads the "Serving" orders for the current section and resets the billing controls. It is
    ''' called at the end of the cancel flow.
    ''' </summary>
    Public Sub ReturnBack()

        KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value, "Serving")

        TabControl2.SelectedTab = GetStartTab

        CenterPanel()

        ' VisibleRadio sets the defaults from the current order row. The block below overrides
        ' them using the section's order type in column 1 of the section grid.
        VisibleRadio()

        If KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(1).Value = "DINE IN" Then


            ' For a dine-in section with exactly one open order, billing a selection would be the
            ' same as billing all, so only the bill-to-all controls stay visible.
            If KOT_OrdersV2DataGridView.RowCount = 1 Then

                RadioButton2.Visible = False
                BilltoSelectedBtn.Visible = False

            Else

                RadioButton1.Visible = True
                BilltoAll.Visible = True
                RadioButton2.Visible = True
                BilltoSelectedBtn.Visible = True
                BilltoSelectedBtn.Dock = DockStyle.Left

            End If

        Else

            RadioButton1.Visible = False
            BilltoAll.Visible = False
            RadioButton2.Visible = True
            BilltoSelectedBtn.Visible = True
            BilltoSelectedBtn.Dock = DockStyle.Fill

        End If

    End Sub


    Private Sub CancelOrderBtn_Click(sender As Object, e As EventArgs)

        ' "Block" means the user lacks the cancel permission, so the supervisory password form is
        ' shown on top with a title naming the action, and nothing else happens here.
        If CancelOrderPerText.Text = "Block" Then

            SupervisoryPassForm.PermissionTittleTxt.Text = "KOT Cancel Order"

            SupervisoryPassForm.TopMost = True

            SupervisoryPassForm.Show()


        Else


            TabControl2.SelectedTab = UpdateStatusTab

            ' Column 1 of the current order row is the order number. It is kept in OrderNoTempTxt
            ' because OrderCancelledBtn_Click reloads the items by it later.
            OrderNoTempTxt.Text = KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value.ToString

            KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

            KOT_ItemsTableAdapter.FillByFillByOrderNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, OrderNoTempTxt.Text, "Serving", MdiMainFrm.branchlbl.Text)

            CenterPanel()

        End If

    End Sub


    Private Sub OrderCancelledBtn_Click(sender As Object, e As EventArgs)

        ' Starts true, so an order with no item rows also counts as fully cancelled. Example:
        ' statuses "Cancelled", "Not Cancelled" make the second row set this false and end the
        ' loop.
        Dim allRowsCancelledOrInactive As Boolean = True

        For Each row As DataGridViewRow In KOT_ItemsDataGridView2.Rows
            If Not row.IsNewRow Then
                ' Check "Cancelled/Not Cancelled" column (index 9)
                Dim cancelStatus As String = If(row.Cells(9).Value IsNot Nothing, row.Cells(9).Value.ToString(), "")
                ' Agar koi bhi row "Cancelled" nahi hai to false set karo
                If cancelStatus <> "Cancelled" Then
                    allRowsCancelledOrInactive = False
                    Exit For
                End If

            End If
        Next

        If allRowsCancelledOrInactive Then
            ' Agar sab rows "Cancelled" ho chuki hain
            Dim ID1 As String = KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value.ToString
            Dim ID2 As String = KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value.ToString
            Dim ID3 As String = KOT_OrdersV2DataGridView.CurrentRow.Cells(2).Value.ToString

            Using updateConn As New Data.SqlClient.SqlConnection(Form1.DTConText.Text)
                updateConn.Open()

                Dim updateSql As String = "UPDATE KOT_OrdersV2 SET OrderStatus = @OrderStatus WHERE OrderMainNo = @OrderMainNo AND OrderNo = @OrderNo AND Branch = @Branch"
                Using updateCmd As New Data.SqlClient.SqlCommand(updateSql, updateConn)
                    updateCmd.Parameters.AddWithValue("@OrderStatus", "Cancelled")
                    updateCmd.Parameters.AddWithValue("@OrderMainNo", ID1)
                    updateCmd.Parameters.AddWithValue("@OrderNo", ID2)
                    updateCmd.Parameters.AddWithValue("@Branch", ID3)
                    updateCmd.ExecuteNonQuery()
                End Using


            End Using

            ' Item edits from the grid are saved whether or not the whole order was cancelled.
            ' Only the order-status update depends on the check above.
            Me.Validate()
            Me.KOT_ItemsBindingSource.EndEdit()
            Me.KOT_ItemsTableAdapter.Update(Me.DordaFenDBDataSet)


        Else

            ' Agar sab active ya Not Cancelled hai

            Me.Validate()
            Me.KOT_ItemsBindingSource.EndEdit()
            Me.KOT_ItemsTableAdapter.Update(Me.DordaFenDBDataSet)


        End If


        ' Column 19 is copied to ordernotemp before MakeTableVaccant runs.
        ordernotemp = KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value.ToString

        MakeTableVaccant()

        KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ' Reloads the items now marked "Cancelled" so that CollectingInfo, PrepareKOT and
        ' PrintKOT, called in that order under the "CANCELLED" title, work from those rows.
        KOT_ItemsTableAdapter.FillByFillByOrderNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, OrderNoTempTxt.Text, "Cancelled", MdiMainFrm.branchlbl.Text)

        TittleTemp = "CANCELLED"

        CollectingInfo()

        PrepareKOT()

        PrintKOT()

        ' Refreshes the order list and billing controls after printing, and then permissions are
        ' reapplied.
        ReturnBack()

        LoadPermissions()

    End Sub


    Private Sub CategorySettingsBtn_Click(sender As Object, e As EventArgs) Handles CategorySettingsBtn.Click

        CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)

        ' Settings show every category except those whose IsEnable is 'displayall'. The save
        ' handler switches the filter back to 'Enable' when it finishes.
        CategoryHeadBindingSource.Filter = "IsEnable <>'displayall'"
        CategoryHeadDataGridView.Sort(CategoryHeadDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        TabControl3.SelectedTab = CategorySettingsTab

    End Sub

    Private Sub CategorySaveBtn_Click(sender As Object, e As EventArgs) Handles CategorySaveBtn.Click

        ' The loop runs once per row of DataGridView1. Each pass reads DataGridView1.CurrentRow,
        ' so its values come from whichever row is current after CategoryHeadBindingSource moves.
        Dim rowCount4 As Integer = DataGridView1.RowCount

        CategoryHeadBindingSource.MoveFirst()

        For i As Integer = 0 To rowCount4 - 1 Step 1

            ' A new connection is opened and closed for each row.
            Using updateConn As New Data.SqlClient.SqlConnection(Form1.DTConText.Text)
                updateConn.Open()

                Dim updateSql As String = "UPDATE ItemHeadTbl SET ItemSection = @ItemSection WHERE ItemCategory = @ItemCategory"
                Using updateCmd As New Data.SqlClient.SqlCommand(updateSql, updateConn)
                    ' Column 1 is written as the ItemSection of every ItemHeadTbl row whose
                    ' ItemCategory equals column 0.
                    updateCmd.Parameters.AddWithValue("@ItemSection", DataGridView1.CurrentRow.Cells(1).Value)
                    updateCmd.Parameters.AddWithValue("@ItemCategory", DataGridView1.CurrentRow.Cells(0).Value)
                    updateCmd.ExecuteNonQuery()
                End Using


            End Using

            CategoryHeadBindingSource.MoveNext()

        Next

        Me.Validate()
        Me.CategoryHeadBindingSource.EndEdit()
        ' After the per-row SQL updates, pending CategoryHead edits are pushed through the
        ' adapter. The table is then refilled so the grid shows saved values.
        Me.CategoryHeadTableAdapter.Update(Me.DordaFenDBDataSet)
        MsgBox("Saved")
        CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)

        CategoryHeadBindingSource.Filter = "IsEnable ='Enable'"
        CategoryHeadDataGridView.Sort(CategoryHeadDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        TabControl1.SelectedTab = SettingsTab
        TabControl3.SelectedTab = SettingsHomeTab

    End Sub


    Private Sub ShiftTableBtn_Click(sender As Object, e As EventArgs)

        If TableShifPerTxt.Text = "Block" Then

            SupervisoryPassForm.PermissionTittleTxt.Text = "KOT Table Shifting"

            SupervisoryPassForm.TopMost = True

            SupervisoryPassForm.Show()


        Else


            ' Column 3 of the current order row is the order type. Shifting is allowed only for
            ' "DINE IN".
            If KOT_OrdersV2DataGridView.CurrentRow.Cells(3).Value = "DINE IN" Then

                ' ShiftTableTemp is set to "ShiftTable" before Dineinflow runs and the dine-in tab
                ' opens.
                ShiftTableTemp = "ShiftTable"

                LocationCmb.Text = "All"

                KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

                KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "DINE IN", MdiMainFrm.branchlbl.Text)

                Dineinflow()

                TabControl1.SelectedTab = DineInTab

                LoadPermissions()

            Else

                MsgBox("Table Shift is available for Dine-In orders only.", vbInformation, "Table Shift")

            End If

        End If

    End Sub

    Private Sub VisibleRadio()

        ' With no orders the radio buttons and billing buttons are left as they were.
        If KOT_OrdersV2DataGridView.RowCount <> 0 Then

            ' Dine-in orders get bill-to-all docked to fill. Other types get bill-to-selected, and
            ' the matching radio button is checked.
            If KOT_OrdersV2DataGridView.CurrentRow.Cells(3).Value = "DINE IN" Then

                RadioButton2.Visible = False
                RadioButton1.Visible = True
                RadioButton1.Checked = True
                BilltoSelectedBtn.Visible = False
                BilltoAll.Visible = True
                BilltoAll.Dock = DockStyle.Fill

            Else

                RadioButton1.Visible = False
                RadioButton2.Visible = True
                RadioButton2.Checked = True
                BilltoAll.Visible = False
                BilltoSelectedBtn.Visible = True
                BilltoSelectedBtn.Dock = DockStyle.Fill

            End If

        End If

    End Sub

#End Region

    Private Sub ClearBtn_Click(sender As Object, e As EventArgs) Handles ClearBtn.Click
        ' Setting the text to empty raises TextChanged, which exits early, so the last item filter
        ' stays in place.
        SearchText2.Text = ""
        SearchText2.Focus()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Set Process name to OSK
        Process.Start("C:\Windows\System32\OSK.EXE")
        SearchText2.Focus()
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        If SearchText2.Text = "" Then Exit Sub
        ' Single quotes are doubled for the filter expression. Example: O'Neil becomes
        ' ItemAnywareSearch Like '%O''Neil%'.
        ItemHeadTblBindingSource.Filter = "ItemAnywareSearch Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
    End Sub

    Private Sub CategoryHeadDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CategoryHeadDataGridView.CellContentClick

    End Sub

    Private Sub SerchBtn_Click(sender As Object, e As EventArgs) Handles SerchBtn.Click


        ' Faster Main Form Kot Search Button Click


        If KOT_OrderSectionHeadDataGridView.RowCount = 0 Then
            Exit Sub

        End If

        ' ItemCategory selected hai?
        If CategoryHeadDataGridView.CurrentRow Is Nothing Then Exit Sub

        ' 1. Existing buttons remove karo (faster way)
        For j As Integer = FlowLayoutPanel2.Controls.Count - 1 To 0 Step -1

            ' Skip only if this exact control is the SearchText2 textbox
            If FlowLayoutPanel2.Controls(j).Text = "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then Continue For

            ' Controls are removed from the last index down so that RemoveAt does not shift the
            ' indexes still to be visited.
            Dim oldCtrl As Control = FlowLayoutPanel2.Controls(j)
            FlowLayoutPanel2.Controls.RemoveAt(j)
            Dim oldBtn As Button = TryCast(oldCtrl, Button)
            ' The button image is detached and disposed before the button itself, so the bitmap
            ' made for it by an earlier search is released.
            If oldBtn IsNot Nothing AndAlso oldBtn.Image IsNot Nothing Then
                Dim oldImg As Image = oldBtn.Image
                oldBtn.Image = Nothing
                oldImg.Dispose()
            End If
            oldCtrl.Dispose()

        Next

        ' Defaults to 12 (retail) when the section's price type in column 4 matches no case.
        Dim ColIndex As Integer = 12

        Select Case KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(4).Value.ToString
            Case "Retail Price"
                ColIndex = 12

            Case "WholeSale Price"
                ColIndex = 13

            Case "Maximum Retail Price"
                ColIndex = 14

        End Select

        ' The loop bound is inclusive, so up to 151 rows become buttons. Example: RowCount 400
        ' gives rows 0 to 150, RowCount 10 gives rows 0 to 9, and RowCount 0 gives -1, so no
        ' buttons.
        Dim rowsCount As Integer = Math.Min(ItemHeadTblDataGridView.RowCount - 1, 150)

        Dim i As Integer

        For i = 0 To rowsCount
            ' The grid's trailing new row has no data and is skipped.
            If ItemHeadTblDataGridView.Rows(i).IsNewRow Then Continue For

            Dim btn As New Button() With {
        .Size = New Size(100, 135),
        .TextAlign = ContentAlignment.BottomCenter,
        .ImageAlign = ContentAlignment.TopCenter,
        .FlatStyle = FlatStyle.Flat,
        .BackColor = Color.White,
        .ForeColor = Color.Black,
        .Font = New Font("Segoe UI", 8, FontStyle.Regular)
    }

            Dim Itemname As String = If(ItemHeadTblDataGridView.Rows(i).Cells(1).Value, "").ToString()     'ITEM NAME
            Dim ItemCode As String = If(ItemHeadTblDataGridView.Rows(i).Cells(3).Value, "").ToString()     'ITEM CODE
            Dim ItemCat As String = If(ItemHeadTblDataGridView.Rows(i).Cells(4).Value, "").ToString()      'ITEM CATEGORY
            Dim priceval As Decimal = 0
            ' If parsing fails, priceval stays 0, and the label shows (0.000). A value of 2.5
            ' shows as (2.500).
            Decimal.TryParse((If(ItemHeadTblDataGridView.Rows(i).Cells(ColIndex).Value, "0").ToString()), priceval)

            btn.Text = Itemname & vbCrLf & "(" & priceval.ToString("0.000") & ")"   'ITEM NAME AND PRICE
            ' The item code goes in Name and the category in Tag, so BtnItm_Click2 can read them
            ' from the sender.
            btn.Name = ItemCode                                                     'ITEM CODE
            btn.Tag = ItemCat                          'ITEM CATEGORY

            ' The picture file is expected at the path in PathTxt, then \Items\, then the item
            ' code with .jpg added.
            Dim imageFile As String = ItemCode & ".jpg"
            Dim imgPath As String = MdiMainFrm.PathTxt.Text & "\Items\"

            If System.IO.File.Exists(imgPath & imageFile) Then
                ' The source image is disposed after it is copied, so the file is not kept open.
                ' Only the copied bitmap stays with the button.
                Using img As Image = Image.FromFile(imgPath & imageFile)
                    Dim desiredHeight As Integer = 90
                    Dim bmp As New Bitmap(btn.Width, desiredHeight)
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
                        ' The picture is stretched to 100 by 90 pixels, the button width by the
                        ' fixed height, regardless of its own aspect ratio, leaving the bottom of
                        ' the 135-pixel button for the text.
                        g.DrawImage(img, New Rectangle(0, 0, btn.Width, desiredHeight))
                    End Using
                    btn.Image = bmp
                End Using

            End If


            AddHandler btn.Click, AddressOf BtnItm_Click2
            FlowLayoutPanel2.Controls.Add(btn)

        Next

    End Sub

End Class
