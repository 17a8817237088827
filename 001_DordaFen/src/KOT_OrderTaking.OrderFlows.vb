' Drives the kitchen-order screen: each order-type button loads the branch's KOT_OrderSectionHead
' rows for that type, and a matching flow method turns every loaded row into a coloured button
' inside a flow panel. Clicking a delivery, takeaway or drive-through button makes its head row
' current, loads that head's KOT_OrdersV2 orders still marked "Serving", and MakeOrderCompleted
' closes and removes orders that have no serving items left. Entering a cell in the orders grid
' reloads the items grid and totals column 20. The two bill buttons copy the current order into
' MainTransaction2 before calling AddToSales. Every query reads its connection string from
' Form1.DTConText.Text at call time, and each adapter's string is set again just before its fill.
Imports System.Data.SqlClient
Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Which radio button is checked picks the item scope. RadioButton2 loads the items of one
    ''' order, keyed by column 1. RadioButton1 loads all items under the main order, keyed by column
    ''' 19. Only items with status "Serving" in the current branch are loaded. If neither button is
    ''' checked, nothing is reloaded and Total2LBL keeps its old text. The caption of RadioButton2
    ''' is updated either way.
    ''' </summary>
    Private Sub KOT_OrdersV2DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles KOT_OrdersV2DataGridView.CellEnter

        RadioButton2.Text = "View Order No. : " & KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value
        If RadioButton2.Checked = True Then
            KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            KOT_ItemsTableAdapter.FillByFillByOrderNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value, "Serving", MdiMainFrm.branchlbl.Text)
            ' The sum is taken from the items grid after the fill, not from the table, so it
            ' covers exactly the rows the grid shows.
            Dim tTotal As Decimal = 0D

            For Each row As DataGridViewRow In KOT_ItemsDataGridView1.Rows
                ' Skip row if it's the new row or if the cell value is DBNull or Nothing
                If Not row.IsNewRow AndAlso row.Cells(20).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(20).Value) Then
                    ' Val parses the leading number of the cell text and returns 0 when none is
                    ' found. For example, cells 2.5 and 1.25 add up to 3.75, and a cell reading
                    ' "abc" adds 0.
                    tTotal += Val(row.Cells(20).Value)
                End If
            Next

            ' The "0.000" format always prints three decimals, so 3.75 shows as "3.750" and an
            ' empty grid shows "0.000".
            Total2LBL.Text = tTotal.ToString("0.000")
        End If
        If RadioButton1.Checked = True Then
            KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Column 19 of the orders grid holds the main order number; MakeOrderCompleted reads
            ' the same column as OrderMainNo.
            KOT_ItemsTableAdapter.FillByFillByOrderMainNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value, "Serving", MdiMainFrm.branchlbl.Text)

            Dim t2Total As Decimal = 0D

            For Each row As DataGridViewRow In KOT_ItemsDataGridView1.Rows
                ' Skip row if it's the new row or if the cell value is DBNull or Nothing
                If Not row.IsNewRow AndAlso row.Cells(20).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(20).Value) Then
                    t2Total += Val(row.Cells(20).Value)
                End If
            Next
            Total2LBL.Text = t2Total.ToString("0.000")
        End If
    End Sub
    ''' <summary>
    ''' MoveLbl is set before Show so PartySelection already carries the "Customer" mode when it
    ''' appears. TopMost keeps it above this form.
    ''' </summary>
    Private Sub CustomerPOSBtn_Click(sender As Object, e As EventArgs) Handles CustomerPOSBtn.Click
        PartySelection.MoveLbl.Text = "Customer"
        PartySelection.Show()
        PartySelection.TopMost = True
    End Sub
    ''' <summary>
    ''' Both radio buttons are cleared first, so the CellEnter handler stops reloading items while
    ''' the bill is being prepared. The current order row is then mapped by column: 7 to PartyMain,
    ''' 8 to PartyMOB, 9 to PartyAddressTxt, 15 to EmployeeTxt, 3 to ordertypttxt, 1 to OrderIDTxt
    ''' and 6 to orderrefertxt.
    ''' </summary>
    Private Sub BilltoSelectedBtn_Click(sender As Object, e As EventArgs) Handles BilltoSelectedBtn.Click
        RadioButton2.Checked = False
        RadioButton1.Checked = False
        ' Convert.ToString turns a DBNull cell into an empty string. Columns 15, 3 and 1 below are
        ' assigned directly and are expected to hold values.
        MainTransaction2.PartyMain.Text = Convert.ToString(KOT_OrdersV2DataGridView.CurrentRow.Cells(7).Value)
        MainTransaction2.PartyMOB.Text = Convert.ToString(KOT_OrdersV2DataGridView.CurrentRow.Cells(8).Value)
        MainTransaction2.PartyAddressTxt.Text = Convert.ToString(KOT_OrdersV2DataGridView.CurrentRow.Cells(9).Value)
        MainTransaction2.EmployeeTxt.Text = KOT_OrdersV2DataGridView.CurrentRow.Cells(15).Value
        MainTransaction2.ordertypttxt.Text = KOT_OrdersV2DataGridView.CurrentRow.Cells(3).Value
        MainTransaction2.OrderIDTxt.Text = KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value
        MainTransaction2.orderrefertxt.Text = Convert.ToString(KOT_OrdersV2DataGridView.CurrentRow.Cells(6).Value)
        ' The tax mode is fixed to "Rate Excluded Tax" before AddToSales runs, whatever was
        ' selected on MainTransaction2 before.
        MainTransaction2.TaxModeCmb.Text = "Rate Excluded Tax"
        AddToSales()
    End Sub
    ''' <summary>
    ''' Fills exactly the same fields as BilltoSelectedBtn_Click and then calls AddToSales. The
    ''' order-button handlers in this file hide this button and show BilltoSelectedBtn instead.
    ''' </summary>
    Private Sub BilltoAll_Click(sender As Object, e As EventArgs) Handles BilltoAll.Click
        RadioButton2.Checked = False
        RadioButton1.Checked = False
        MainTransaction2.PartyMain.Text = Convert.ToString(KOT_OrdersV2DataGridView.CurrentRow.Cells(7).Value)
        MainTransaction2.PartyMOB.Text = Convert.ToString(KOT_OrdersV2DataGridView.CurrentRow.Cells(8).Value)
        MainTransaction2.PartyAddressTxt.Text = Convert.ToString(KOT_OrdersV2DataGridView.CurrentRow.Cells(9).Value)
        MainTransaction2.EmployeeTxt.Text = KOT_OrdersV2DataGridView.CurrentRow.Cells(15).Value
        MainTransaction2.ordertypttxt.Text = KOT_OrdersV2DataGridView.CurrentRow.Cells(3).Value
        MainTransaction2.OrderIDTxt.Text = KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value
        MainTransaction2.orderrefertxt.Text = Convert.ToString(KOT_OrdersV2DataGridView.CurrentRow.Cells(6).Value)
        MainTransaction2.TaxModeCmb.Text = "Rate Excluded Tax"
        AddToSales()

    End Sub
    ''' <summary>
    ''' Reloads the "Serving" items for the main order held in ordernotemp. The head row is freed
    ''' only when the items grid ends up empty. For example, if ordernotemp is "15" and no serving
    ''' items remain, KOT_OrderSectionHead row SN = 15 gets Status "Vacant". If any item is still
    ''' serving, nothing is written.
    ''' </summary>
    Private Sub MakeTableVaccant()
        KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_ItemsTableAdapter.FillByFillByOrderMainNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, ordernotemp, "Serving", MdiMainFrm.branchlbl.Text)
        If KOT_ItemsDataGridView1.RowCount = 0 Then
            ' CInt needs ordernotemp to be numeric text, because SN is matched as an integer.
            Dim rowIndex As Integer = CInt(ordernotemp)
            Using conn As New SqlConnection(Form1.DTConText.Text)
                conn.Open()
                Dim updateDataByIdQuery As String = "UPDATE KOT_OrderSectionHead SET Status = @Status WHERE SN = @SN"
                Using cmd As New SqlCommand(updateDataByIdQuery, conn)
                    cmd.Parameters.AddWithValue("@Status", "Vacant")
                    cmd.Parameters.AddWithValue("@SN", rowIndex)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Walks every order in the grid on one shared connection. An order counts as complete when
    ''' KOT_Items has no "Serving" row for its Branch (column 2), OrderNo (column 1) and OrderMainNo
    ''' (column 19). The loop runs backwards because RemoveAt shifts later positions; going from the
    ''' end keeps the indices still to visit valid. Grid row i is used as binding-source position i,
    ''' so the two must stay in the same order.
    ''' </summary>
    Private Sub MakeOrderCompleted()
        Using conn As New SqlConnection(Form1.DTConText.Text)
            conn.Open()
            For i = KOT_OrdersV2DataGridView.Rows.Count - 1 To 0 Step -1
                Dim branchValue As String = KOT_OrdersV2DataGridView.Rows(i).Cells(2).Value.ToString()
                Dim orderNoValue As String = KOT_OrdersV2DataGridView.Rows(i).Cells(1).Value.ToString()
                Dim orderMainNoValue As String = KOT_OrdersV2DataGridView.Rows(i).Cells(19).Value.ToString()

                ' Status is a literal in the SQL, while the three keys are sent as parameters. The
                ' values are passed as strings taken from the grid cells.
                Dim checkDataQuery As String = "SELECT COUNT(*) FROM KOT_Items WHERE Branch=@Branch AND OrderNo=@OrderNo AND OrderMainNo=@OrderMainNo AND Status='Serving'"
                Using checkCmd As New SqlCommand(checkDataQuery, conn)
                    checkCmd.Parameters.AddWithValue("@Branch", branchValue)
                    checkCmd.Parameters.AddWithValue("@OrderNo", orderNoValue)
                    checkCmd.Parameters.AddWithValue("@OrderMainNo", orderMainNoValue)

                    Dim count As Integer = Convert.ToInt32(checkCmd.ExecuteScalar())

                    ' A count of zero means every item of this order has left "Serving". The order
                    ' is then marked 'Completed' in the database and removed from the grid.
                    If count = 0 Then
                        Dim updateDataByIdQuery As String = "UPDATE KOT_OrdersV2 SET OrderStatus='Completed' WHERE Branch=@Branch AND OrderNo=@OrderNo AND OrderMainNo=@OrderMainNo"
                        Using updateCmd As New SqlCommand(updateDataByIdQuery, conn)
                            updateCmd.Parameters.AddWithValue("@Branch", branchValue)
                            updateCmd.Parameters.AddWithValue("@OrderNo", orderNoValue)
                            updateCmd.Parameters.AddWithValue("@OrderMainNo", orderMainNoValue)
                            updateCmd.ExecuteNonQuery()
                        End Using
                        ' Dropping the row here lets callers read
                        ' KOT_OrdersV2DataGridView.RowCount afterwards to see whether any open
                        ' orders remain.
                        KOT_OrdersV2BindingSource.RemoveAt(i)

                    End If
                End Using
            Next
        End Using
    End Sub
    ''' <summary>
    ''' The head table must be filled before Deliveryflow runs, because the flow builds its buttons
    ''' from KOT_OrderSectionHeadDataGridView.
    ''' </summary>
    Private Sub deliverybtn_Click(sender As Object, e As EventArgs) Handles deliverybtn.Click
        KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "DELIVERY", MdiMainFrm.branchlbl.Text)
        Deliveryflow()
        TabControl1.SelectedTab = DeliveryTab
    End Sub
    ''' <summary>
    ''' Rebuilds the delivery panel with one button per head row. The caption is column 3; column 6,
    ''' when not blank, is added on a second line in brackets, so "A7" with "REF1" becomes "A7" then
    ''' "(REF1)". The button's Tag holds column 0, which the click handler uses to find the row
    ''' again. Rows whose column 7 is "Serving" (any case) turn dark red and all others dark green.
    ''' Every button gets the image of deliverybtn.
    ''' </summary>
    Public Sub Deliveryflow()
        ' Old buttons and their fonts are disposed before Clear. A plain Clear only detaches
        ' controls and would leave them undisposed.
        DisposePanelControls(DeliveryLayoutPanel)
        DeliveryLayoutPanel.Controls.Clear()
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows
            If row.IsNewRow Then Continue For
            Dim button As New Button()
            Dim orderNo As String = Convert.ToString(row.Cells(0).Value)
            Dim orderRefer As String = Convert.ToString(row.Cells(6).Value)
            Dim orderout As String = Convert.ToString(row.Cells(3).Value)
            With button
                If orderRefer.Trim <> "" Then
                    .Text = orderout & vbCrLf & "(" & orderRefer & ")"
                Else
                    .Text = orderout
                End If

                .Name = "BTN" & orderNo
                .Tag = orderNo
                .Size = New Size(200, 120)
                .FlatStyle = FlatStyle.Flat
                ' Each button gets its own Font instance, which DisposePanelControls frees on the
                ' next rebuild.
                .Font = New Font("Segoe UI", 10, FontStyle.Bold)
                .ForeColor = System.Drawing.Color.White

                .TextAlign = ContentAlignment.BottomCenter
                .ImageAlign = ContentAlignment.TopCenter

                Dim status As String = Convert.ToString(row.Cells(7).Value)

                If status.Equals("Serving", StringComparison.OrdinalIgnoreCase) Then
                    .BackColor = Color.DarkRed
                    .Image = deliverybtn.Image

                Else
                    .BackColor = Color.DarkGreen
                    .Image = deliverybtn.Image
                End If
            End With

            AddHandler button.Click, AddressOf BtnItmDelivery_Click
            DeliveryLayoutPanel.Controls.Add(button)
        Next
    End Sub

    ''' <summary>
    ''' Runs from the last index down because disposing a child also removes it from panel.Controls.
    ''' The font is read before Dispose and then freed, unless it is the panel's own font. A child
    ''' with no font of its own returns the panel's font, and disposing that one would break the
    ''' panel.
    ''' </summary>
    Private Sub DisposePanelControls(panel As Control)
        For i As Integer = panel.Controls.Count - 1 To 0 Step -1
            Dim c As Control = panel.Controls(i)
            Dim f As Font = c.Font
            c.Dispose()
            If f IsNot panel.Font Then f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Finds the head row whose column 0 matches the button's Tag and makes it the current row. If
    ''' no row matches, the previous current row stays in use for the fill below.
    ''' </summary>
    Private Sub BtnItmDelivery_Click(sender As Object, e As EventArgs)
        Dim btn As Button = DirectCast(sender, Button)
        Dim empNo As String = btn.Tag.ToString()
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows
            If row.IsNewRow Then Continue For
            If row.Cells(0).Value.ToString() = empNo Then
                KOT_OrderSectionHeadDataGridView.ClearSelection()
                row.Selected = True
                KOT_OrderSectionHeadDataGridView.CurrentCell = row.Cells(0)
                Exit For
            End If
        Next

        KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Column 0 of the current head row is the key passed to this fill, together with the
        ' status "Serving".
        KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value, "Serving")
        TabControl1.SelectedTab = ProcessingTab
        ' MakeOrderCompleted walks the freshly filled orders grid, so it must run after the fill.
        ' The RowCount check that follows depends on the rows it removes.
        MakeOrderCompleted()
        ' With no open orders left, the view goes back to OrderingTab. Otherwise GetStartTab
        ' opens, and after VisibleRadio only RadioButton2 and BilltoSelectedBtn are left visible.
        ' Those visibility lines come after VisibleRadio, so they decide the final state.
        If KOT_OrdersV2DataGridView.RowCount = 0 Then
            TabControl2.SelectedTab = OrderingTab
            ColorRows()
        Else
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
    ''' <summary>
    ''' Same sequence as deliverybtn_Click, using the "TAKEAWAY" order type. The fill must finish
    ''' before Takeawayflow reads the grid.
    ''' </summary>
    Private Sub takeawaybtn_Click(sender As Object, e As EventArgs) Handles takeawaybtn.Click
        KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "TAKEAWAY", MdiMainFrm.branchlbl.Text)
        Takeawayflow()
        TabControl1.SelectedTab = TakeAwayTab
    End Sub
    ''' <summary>
    ''' Builds the takeaway buttons with the same caption, Tag, colour and font rules as
    ''' Deliveryflow, using takeawaybtn's image and BtnItmTakeaway_Click.
    ''' </summary>
    Public Sub Takeawayflow()
        DisposePanelControls(TakeawayFlowLayoutPanel)
        TakeawayFlowLayoutPanel.Controls.Clear()
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows
            If row.IsNewRow Then Continue For
            Dim button As New Button()
            Dim orderNo As String = Convert.ToString(row.Cells(0).Value)
            Dim orderRefer As String = Convert.ToString(row.Cells(6).Value)
            Dim orderout As String = Convert.ToString(row.Cells(3).Value)
            With button
                If orderRefer.Trim <> "" Then
                    .Text = orderout & vbCrLf & "(" & orderRefer & ")"
                Else
                    .Text = orderout
                End If
                .Name = "BTN" & orderNo
                .Tag = orderNo
                .Size = New Size(200, 120)
                .FlatStyle = FlatStyle.Flat
                .Font = New Font("Segoe UI", 10, FontStyle.Bold)
                .ForeColor = System.Drawing.Color.White

                .TextAlign = ContentAlignment.BottomCenter
                .ImageAlign = ContentAlignment.TopCenter

                Dim status As String = Convert.ToString(row.Cells(7).Value)

                If status.Equals("Serving", StringComparison.OrdinalIgnoreCase) Then
                    .BackColor = Color.DarkRed
                    .Image = takeawaybtn.Image

                Else
                    .BackColor = Color.DarkGreen
                    .Image = takeawaybtn.Image
                End If
            End With

            AddHandler button.Click, AddressOf BtnItmTakeaway_Click
            TakeawayFlowLayoutPanel.Controls.Add(button)
        Next
    End Sub

    ''' <summary>
    ''' Same selection, fill, completion and tab logic as BtnItmDelivery_Click, keyed by the clicked
    ''' button's Tag.
    ''' </summary>
    Private Sub BtnItmTakeaway_Click(sender As Object, e As EventArgs)
        Dim btn As Button = DirectCast(sender, Button)
        Dim empNo As String = btn.Tag.ToString()
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows
            If row.IsNewRow Then Continue For
            If row.Cells(0).Value.ToString() = empNo Then
                KOT_OrderSectionHeadDataGridView.ClearSelection()
                row.Selected = True
                KOT_OrderSectionHeadDataGridView.CurrentCell = row.Cells(0)
                Exit For
            End If
        Next

        KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value, "Serving")
        TabControl1.SelectedTab = ProcessingTab
        ' Runs after the fill for the same reason as in the delivery handler: RowCount is tested
        ' right after it.
        MakeOrderCompleted()
        If KOT_OrdersV2DataGridView.RowCount = 0 Then
            TabControl2.SelectedTab = OrderingTab
            ColorRows()
        Else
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
    ''' <summary>
    ''' Loads the "DRIVE THROUGH" heads for the current branch before DriveThroughflow builds its
    ''' buttons from them.
    ''' </summary>
    Private Sub DriveThroughBtn_Click(sender As Object, e As EventArgs) Handles DriveThroughBtn.Click
        KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "DRIVE THROUGH", MdiMainFrm.branchlbl.Text)
        DriveThroughflow()
        TabControl1.SelectedTab = DriveTrhroughTab
    End Sub
    ''' <summary>
    ''' Follows the same caption, Tag, colour and font rules as Deliveryflow, using
    ''' DriveThroughBtn's image and BtnItmDriveThrough_Click.
    ''' </summary>
    Public Sub DriveThroughflow()
        DisposePanelControls(DriveThroughFlowLayoutPanel)
        DriveThroughFlowLayoutPanel.Controls.Clear()
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows
            If row.IsNewRow Then Continue For
            Dim button As New Button()
            Dim orderNo As String = Convert.ToString(row.Cells(0).Value)
            Dim orderRefer As String = Convert.ToString(row.Cells(6).Value)
            Dim orderout As String = Convert.ToString(row.Cells(3).Value)
            With button
                If orderRefer.Trim <> "" Then
                    .Text = orderout & vbCrLf & "(" & orderRefer & ")"
                Else
                    .Text = orderout
                End If
                .Name = "BTN" & orderNo
                .Tag = orderNo
                .Size = New Size(200, 120)
                .FlatStyle = FlatStyle.Flat
                .Font = New Font("Segoe UI", 10, FontStyle.Bold)
                .ForeColor = System.Drawing.Color.White

                .TextAlign = ContentAlignment.BottomCenter
                .ImageAlign = ContentAlignment.TopCenter

                Dim status As String = Convert.ToString(row.Cells(7).Value)

                If status.Equals("Serving", StringComparison.OrdinalIgnoreCase) Then
                    .BackColor = Color.DarkRed
                    .Image = DriveThroughBtn.Image

                Else
                    .BackColor = Color.DarkGreen
                    .Image = DriveThroughBtn.Image
                End If
            End With

            AddHandler button.Click, AddressOf BtnItmDriveThrough_Click
            DriveThroughFlowLayoutPanel.Controls.Add(button)
        Next
    End Sub

    ''' <summary>
    ''' Mirrors BtnItmDelivery_Click. Tag lookup, fill, MakeOrderCompleted and then the tab switch
    ''' must run in this order.
    ''' </summary>
    Private Sub BtnItmDriveThrough_Click(sender As Object, e As EventArgs)
        Dim btn As Button = DirectCast(sender, Button)
        Dim empNo As String = btn.Tag.ToString()
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows
            If row.IsNewRow Then Continue For
            If row.Cells(0).Value.ToString() = empNo Then
                KOT_OrderSectionHeadDataGridView.ClearSelection()
                row.Selected = True
                KOT_OrderSectionHeadDataGridView.CurrentCell = row.Cells(0)
                Exit For
            End If
        Next

        KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value, "Serving")
        TabControl1.SelectedTab = ProcessingTab
        MakeOrderCompleted()
        If KOT_OrdersV2DataGridView.RowCount = 0 Then
            TabControl2.SelectedTab = OrderingTab
            ColorRows()
        Else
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

    ''' <summary>
    ''' Loads the "PLATFORMS" heads for the current branch, then builds their buttons and opens
    ''' PlatformsTab.
    ''' </summary>
    Private Sub PlatformBtn_Click(sender As Object, e As EventArgs) Handles PlatformBtn.Click
        KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "PLATFORMS", MdiMainFrm.branchlbl.Text)
        Platformsflow()
        TabControl1.SelectedTab = PlatformsTab
    End Sub
    ''' <summary>
    ''' Builds buttons with the same rules as the other flows, using PlatformBtn's image. Each
    ''' button is wired to BtnItmPlatforms_Click.
    ''' </summary>
    Public Sub Platformsflow()
        DisposePanelControls(PlatformsFlowLayoutPanel)
        PlatformsFlowLayoutPanel.Controls.Clear()
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows
            If row.IsNewRow Then Continue For
            Dim button As New Button()
            Dim orderNo As String = Convert.ToString(row.Cells(0).Value)
            Dim orderRefer As String = Convert.ToString(row.Cells(6).Value)
            Dim orderout As String = Convert.ToString(row.Cells(3).Value)
            With button
                If orderRefer.Trim <> "" Then
                    .Text = orderout & vbCrLf & "(" & orderRefer & ")"
                Else
                    .Text = orderout
                End If
                .Name = "BTN" & orderNo
                .Tag = orderNo
                .Size = New Size(200, 120)
                .FlatStyle = FlatStyle.Flat
                .Font = New Font("Segoe UI", 10, FontStyle.Bold)
                .ForeColor = System.Drawing.Color.White

                .TextAlign = ContentAlignment.BottomCenter
                .ImageAlign = ContentAlignment.TopCenter

                Dim status As String = Convert.ToString(row.Cells(7).Value)

                ' The status test ignores case, so "serving" and "SERVING" also give the dark red
                ' colour.
                If status.Equals("Serving", StringComparison.OrdinalIgnoreCase) Then
                    .BackColor = Color.DarkRed
                    .Image = PlatformBtn.Image

                Else
                    .BackColor = Color.DarkGreen
                    .Image = PlatformBtn.Image
                End If
            End With

            AddHandler button.Click, AddressOf BtnItmPlatforms_Click
            PlatformsFlowLayoutPanel.Controls.Add(button)
        Next
    End Sub

End Class
