' Loads and displays the order list on the KOT form and hands the chosen order to
' MainTransaction2. A mode button reloads the order grid for the current branch; Take Away and
' Delivery are handled here, and Dine In is handled by dineinbtn_Click. Each reload rebuilds a
' panel of buttons, one per grid row. Clicking one of those buttons selects the matching row,
' which raises CellEnter and loads that order's held transactions into the second grid. SelectBtn
' and BillingBtn then pass the current order and its voucher to MainTransaction2 and save the
' order's status through the table adapter. Grid cells are read by index: 0 is the order
' reference, 1 the employee or note, 3 the status and 12 the order ID, so changing the column
' order breaks every method here.
Imports System.Data.SqlClient
Imports QRCoder
Imports ZXing
Imports ZXing.Common
Imports ZXing.QrCode
Imports System.Media
Imports System.Security.Cryptography

Partial Public Class KOTfrm
    Inherits Form

    ''' <summary>
    ''' Finds the grid row for the clicked panel button by comparing the button's Name with column
    ''' 0, trimmed and case-insensitive, and stops at the first match. Setting CurrentCell raises
    ''' CellEnter, so GridCellEnter runs for that order. If no row matches, the selection stays as
    ''' it was.
    ''' </summary>
    Private Sub BtnItm_Click(sender As Object, e As EventArgs) Handles BtnItm.Click

        ' sender is typed as Object, so Name is resolved late, at runtime, from whichever control
        ' raised Click.
        Dim clickedBtnName As String = sender.Name.ToString()
        For Each row As DataGridViewRow In Me.OrderMgmtDataGridView.Rows
            ' Skips the new-row placeholder and empty cells so that ToString is never called on
            ' Nothing.
            If Not row.IsNewRow AndAlso row.Cells(0).Value IsNot Nothing Then
                If row.Cells(0).Value.ToString().Trim().Equals(clickedBtnName, StringComparison.OrdinalIgnoreCase) Then
                    row.Selected = True
                    Me.OrderMgmtDataGridView.CurrentCell = row.Cells(0)
                    Exit For
                End If
            End If
        Next

    End Sub

    Private Sub takeawaybtn_Click(sender As Object, e As EventArgs) Handles takeawaybtn.Click

        OrderFloorCmb.Text = ""
        SelectionTittle.Text = takeawaybtn.Text
        ' The connection string is copied from Form1's text box before every fill, so the query
        ' runs against whatever database that box currently names.
        OrderMgmtTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Requests only orders of the selected branch with type "Take Away" and status "Serving".
        Me.OrderMgmtTableAdapter.FillByOrderBranchOrderTypeOrderStatus(Me.DordaFenDBDataSet.OrderMgmt, BranchCombo.Text, "Take Away", "Serving")
        OrderMgmtDataGridView.Visible = True
        Panel6.Visible = True
        ' Olive marks the active mode button; every other mode button goes back to Teal.
        dineinbtn.BackColor = Color.Teal
        takeawaybtn.BackColor = Color.Olive
        deliverybtn.BackColor = Color.Teal
        PrintBtn.BackColor = Color.Teal
        SplitDineIn.BackColor = Color.Teal
        Panel16.Visible = True

        ' Serving rows turn pink and all others light gray; GridCellEnter uses the same gray when
        ' it frees an order.
        For i = 0 To OrderMgmtDataGridView.RowCount - 1
            If OrderMgmtDataGridView.Rows(i).Cells(3).Value = "Serving" Then
                OrderMgmtDataGridView.Rows(i).DefaultCellStyle.BackColor = Color.Pink
            Else
                OrderMgmtDataGridView.Rows(i).DefaultCellStyle.BackColor = Color.LightGray
            End If
        Next
        TakeAwayflow()
    End Sub
    ''' <summary>
    ''' Rebuilds FlowLayoutPanel1 from the current grid rows and uses the take-away icon. It returns
    ''' Nothing, and callers ignore the result.
    ''' </summary>
    Function TakeAwayflow() As String

        ' Walks the controls backwards because RemoveAt shifts later indices down; a forward loop
        ' would skip the control after each removal. Controls whose Text equals the fixed string
        ' below are kept, and every other control is removed and disposed.
        For i As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            If FlowLayoutPanel1.Controls.Item(i).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                Dim oldCtl As Control = FlowLayoutPanel1.Controls.Item(i)
                Dim oldFont As Font = oldCtl.Font
                FlowLayoutPanel1.Controls.RemoveAt(i)
                oldCtl.Dispose()
                ' A control with no font of its own reports the panel's font. Disposing that font
                ' would damage the panel, so only the per-button fonts created below are freed.
                If oldFont IsNot FlowLayoutPanel1.Font Then oldFont.Dispose()
            End If
        Next


        For x As Integer = 0 To OrderMgmtDataGridView.RowCount - 1
            Dim Newbtn As New Button

            With Newbtn

                Dim OrdererferTxt = ""

                ' DBNull and Nothing both become an empty reference, so building the text never
                ' throws.
                If IsDBNull(OrderMgmtDataGridView.Rows(x).Cells(0).Value) = False AndAlso OrderMgmtDataGridView.Rows(x).Cells(0).Value IsNot Nothing Then
                    OrdererferTxt = OrderMgmtDataGridView.Rows(x).Cells(0).Value.ToString()
                End If

                Dim NoteTxt = ""

                If IsDBNull(OrderMgmtDataGridView.Rows(x).Cells(1).Value) = False AndAlso OrderMgmtDataGridView.Rows(x).Cells(1).Value IsNot Nothing Then
                    NoteTxt = OrderMgmtDataGridView.Rows(x).Cells(1).Value.ToString()
                End If

                If NoteTxt.Trim() <> "" Then

                    ' A note goes on a second line in brackets. For example, reference "12" with
                    ' note "Ali" gives "12 ", then a line break, then "(Ali)". A note made only of
                    ' spaces is ignored.
                    .Text = OrdererferTxt & " " & vbNewLine & "(" & NoteTxt & ")"

                Else

                    .Text = OrdererferTxt
                End If
                ' Name holds the bare reference without the note, and this is the value
                ' BtnItm_Click compares with column 0.
                .Name = OrdererferTxt
                .Size = New Drawing.Size(125, 85)
                .TextAlign = ContentAlignment.BottomCenter
                .ImageAlign = ContentAlignment.TopCenter
                .FlatStyle = FlatStyle.Flat
                ' Each button gets its own Font object, which the next rebuild disposes.
                .Font = New Font("Segoe UI", 10, FontStyle.Bold)
                .ForeColor = Color.White

                Dim OrderSTatus = ""

                If IsDBNull(OrderMgmtDataGridView.Rows(x).Cells(3).Value) = False AndAlso OrderMgmtDataGridView.Rows(x).Cells(3).Value IsNot Nothing Then

                    OrderSTatus = OrderMgmtDataGridView.Rows(x).Cells(3).Value
                End If
                ' Serving orders are dark red; any other status, including an empty one, is dark
                ' green. Both cases use the same image.
                If OrderSTatus = "Serving" Then
                    .BackColor = Color.DarkRed
                    .Image = takeawaybtn.Image
                Else
                    .BackColor = Color.DarkGreen
                    .Image = takeawaybtn.Image
                End If
            End With

            FlowLayoutPanel1.Controls.Add(Newbtn)
            ' Every button shares BtnItm_Click, which tells the buttons apart only by their Name.
            AddHandler Newbtn.Click, AddressOf BtnItm_Click
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Delivery version of takeawaybtn_Click: the same steps with order type "Delivery" and
    ''' deliverybtn highlighted.
    ''' </summary>
    Private Sub deliverybtn_Click(sender As Object, e As EventArgs) Handles deliverybtn.Click

        OrderFloorCmb.Text = ""
        SelectionTittle.Text = deliverybtn.Text
        OrderMgmtTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.OrderMgmtTableAdapter.FillByOrderBranchOrderTypeOrderStatus(Me.DordaFenDBDataSet.OrderMgmt, BranchCombo.Text, "Delivery", "Serving")
        OrderMgmtDataGridView.Visible = True
        Panel6.Visible = True
        dineinbtn.BackColor = Color.Teal
        takeawaybtn.BackColor = Color.Teal
        deliverybtn.BackColor = Color.Olive
        PrintBtn.BackColor = Color.Teal
        SplitDineIn.BackColor = Color.Teal
        Panel16.Visible = True

        For i = 0 To OrderMgmtDataGridView.RowCount - 1
            If OrderMgmtDataGridView.Rows(i).Cells(3).Value = "Serving" Then
                OrderMgmtDataGridView.Rows(i).DefaultCellStyle.BackColor = Color.Pink
            Else
                OrderMgmtDataGridView.Rows(i).DefaultCellStyle.BackColor = Color.LightGray
            End If
        Next
        Deliveryflow()
    End Sub
    ''' <summary>
    ''' The same rebuild as TakeAwayflow, except that the icon comes from deliverybtn; a layout
    ''' change must be made in both functions.
    ''' </summary>
    Function Deliveryflow() As String

        For i As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            If FlowLayoutPanel1.Controls.Item(i).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                Dim oldCtl As Control = FlowLayoutPanel1.Controls.Item(i)
                Dim oldFont As Font = oldCtl.Font
                FlowLayoutPanel1.Controls.RemoveAt(i)
                oldCtl.Dispose()
                If oldFont IsNot FlowLayoutPanel1.Font Then oldFont.Dispose()
            End If
        Next


        For x As Integer = 0 To OrderMgmtDataGridView.RowCount - 1
            Dim Newbtn As New Button

            With Newbtn

                Dim OrdererferTxt = ""

                If IsDBNull(OrderMgmtDataGridView.Rows(x).Cells(0).Value) = False AndAlso OrderMgmtDataGridView.Rows(x).Cells(0).Value IsNot Nothing Then
                    OrdererferTxt = OrderMgmtDataGridView.Rows(x).Cells(0).Value.ToString()
                End If

                Dim NoteTxt = ""

                If IsDBNull(OrderMgmtDataGridView.Rows(x).Cells(1).Value) = False AndAlso OrderMgmtDataGridView.Rows(x).Cells(1).Value IsNot Nothing Then
                    NoteTxt = OrderMgmtDataGridView.Rows(x).Cells(1).Value.ToString()
                End If

                If NoteTxt.Trim() <> "" Then

                    .Text = OrdererferTxt & " " & vbNewLine & "(" & NoteTxt & ")"

                Else

                    .Text = OrdererferTxt
                End If
                .Name = OrdererferTxt
                .Size = New Drawing.Size(125, 85)
                .TextAlign = ContentAlignment.BottomCenter
                .ImageAlign = ContentAlignment.TopCenter
                .FlatStyle = FlatStyle.Flat
                .Font = New Font("Segoe UI", 10, FontStyle.Bold)
                .ForeColor = Color.White

                Dim OrderSTatus = ""

                If IsDBNull(OrderMgmtDataGridView.Rows(x).Cells(3).Value) = False AndAlso OrderMgmtDataGridView.Rows(x).Cells(3).Value IsNot Nothing Then

                    OrderSTatus = OrderMgmtDataGridView.Rows(x).Cells(3).Value
                End If
                If OrderSTatus = "Serving" Then
                    .BackColor = Color.DarkRed
                    .Image = deliverybtn.Image
                Else
                    .BackColor = Color.DarkGreen
                    .Image = deliverybtn.Image
                End If
            End With

            FlowLayoutPanel1.Controls.Add(Newbtn)
            AddHandler Newbtn.Click, AddressOf BtnItm_Click
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Each toolstrip fill button wraps its query in Try and shows the exception message in a box,
    ''' so the failure does not escape the handler.
    ''' </summary>
    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Requires an employee in ComboBox2. It then either reopens the order's held voucher or starts
    ''' a new bill in MainTransaction2; in both cases it marks the order Serving under that employee
    ''' and saves it.
    ''' </summary>
    Private Sub SelectBtn_Click(sender As Object, e As EventArgs) Handles SelectBtn.Click
        If ComboBox2.Text = "" Then

            MsgForm.MsgLabel.Text = "Please select an employee"
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            ' When KOTRecallTXT reads "Recall", the button does nothing.
            If MainTransaction2.KOTRecallTXT.Text <> "Recall" Then


                ' RowCount is compared with the string "0", which VB converts to a number. A
                ' nonzero count means a held voucher exists. Its number from column 3 goes to
                ' MainTransaction2, HoldTempTxt becomes "Unhold", and LoadClickTimer is started to
                ' load it.
                If TransactionsTBLDataGridView1.RowCount <> "0" Then
                    MainTransaction2.VcNoTxt.Text = TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value
                    MainTransaction2.HoldTempTxt.Text = "Unhold"
                    MainTransaction2.LoadClickTimer.Enabled = True

                    ' Validate and EndEdit commit the pending grid edits to the dataset before
                    ' Update writes the changed rows to the database.
                    OrderMgmtDataGridView.CurrentRow.Cells(1).Value = ComboBox2.Text
                    OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Serving"

                    Validate()
                    OrderMgmtBindingSource.EndEdit()
                    OrderMgmtTableAdapter.Update(Me.DordaFenDBDataSet)


                    Me.Close()


                Else
                    ' With no held voucher, the order is claimed and saved the same way. Its type,
                    ' reference and ID (column 12) are then copied into MainTransaction2 for a new
                    ' bill.
                    OrderMgmtDataGridView.CurrentRow.Cells(1).Value = ComboBox2.Text
                    OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Serving"

                    Validate()
                    OrderMgmtBindingSource.EndEdit()
                    OrderMgmtTableAdapter.Update(Me.DordaFenDBDataSet)
                    MainTransaction2.EmployeeTxt.Text = ComboBox2.Text
                    MainTransaction2.ordertypttxt.Text = SelectionTittle.Text
                    MainTransaction2.orderrefertxt.Text = OrderMgmtDataGridView.CurrentRow.Cells(0).Value
                    MainTransaction2.OrderIDTxt.Text = OrderMgmtDataGridView.CurrentRow.Cells(12).Value
                    ' From here on, any runtime error jumps to L0. One failing party field
                    ' therefore leaves it and the fields after it unset, but the form still
                    ' closes.
                    On Error GoTo L0

                    ' Convert.ToString turns DBNull into an empty string. Column 6 is the mobile
                    ' number, column 0 the party name, column 7 the tax number and column 8 the
                    ' address.
                    MainTransaction2.PartyMOB.Text = Convert.ToString(OrderMgmtDataGridView.CurrentRow.Cells(6).Value)
                    MainTransaction2.PartyMain.Text = Convert.ToString(OrderMgmtDataGridView.CurrentRow.Cells(0).Value)
                    MainTransaction2.TaxNoTXT.Text = Convert.ToString(OrderMgmtDataGridView.CurrentRow.Cells(7).Value)
                    MainTransaction2.PartyAddressTxt.Text = Convert.ToString(OrderMgmtDataGridView.CurrentRow.Cells(8).Value)
L0:

                    Me.Close()

                End If

                ' Runs after Me.Close because Close does not end the handler. Both branches leave
                ' the hold buttons labelled ORDER and enabled.
                MainTransaction2.HoldMOPBtn.Text = "ORDER"
                MainTransaction2.HoldBtn.Text = "ORDER"
                MainTransaction2.HoldMOPBtn.Enabled = True
                MainTransaction2.HoldBtn.Enabled = True
            Else

            End If
        End If
    End Sub
    Private Sub OrderMgmtDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles OrderMgmtDataGridView.CellContentClick

    End Sub


    Private Sub OrderMgmtDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles OrderMgmtDataGridView.CellEnter

        ' Every change of the current cell, including the one BtnItm_Click makes in code, reloads
        ' the current order's held transactions.
        GridCellEnter()
    End Sub
    Private Sub FillByKOTImportToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByKOTImportToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByKOTImport(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MBranchToolStripTextBox.Text, MProcessStatusToolStripTextBox.Text, MSOrderRefToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub FillByOrderBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOrderBranchToolStripButton.Click
        Try
            Me.OrderMgmtTableAdapter.FillByOrderBranch(Me.DordaFenDBDataSet.OrderMgmt, OrderBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByOrderBranchOrderTypeOrderStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOrderBranchOrderTypeOrderStatusToolStripButton.Click
        Try
            Me.OrderMgmtTableAdapter.FillByOrderBranchOrderTypeOrderStatus(Me.DordaFenDBDataSet.OrderMgmt, OrderBranchToolStripTextBox1.Text, OrderTypeToolStripTextBox.Text, OrderStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs) Handles Panel6.Paint

    End Sub

    Private Sub OrderBranchOrderTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles OrderBranchOrderTypeToolStripButton.Click
        Try
            Me.OrderMgmtTableAdapter.OrderBranchOrderType(Me.DordaFenDBDataSet.OrderMgmt, OrderBranchToolStripTextBox2.Text, OrderTypeToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub AddNewBtn_Click(sender As Object, e As EventArgs) Handles AddNewBtn.Click

        ' Dine In and Split Dine open the table form with different captions. Take Away and
        ' Delivery open the party list, which saves the customer's order of the kind named in its
        ' SubNoteLBL (this build's PartySelection no longer writes orders). Any other title does
        ' nothing.
        If SelectionTittle.Text = "Dine In" Then
            KotNewTable.Show()
            KotNewTable.TopMost = True
            KotNewTable.Button1.Text = "Table Name"
            KotNewTable.TableLBL.Text = OrderFloorCmb.Text
        End If
        If SelectionTittle.Text = "Split Dine" Then
            KotNewTable.Show()
            KotNewTable.TopMost = True
            KotNewTable.Button1.Text = "Chair / Location"
            KotNewTable.TableLBL.Text = OrderFloorCmb.Text
        End If
        If SelectionTittle.Text = "Take Away" Then
            PartyList.SubNoteLBL.Text = SelectionTittle.Text
            PartyList.Show()
            PartyList.TopMost = True
        End If
        If SelectionTittle.Text = "Delivery" Then
            PartyList.SubNoteLBL.Text = SelectionTittle.Text
            PartyList.Show()
            PartyList.TopMost = True
        End If
    End Sub

    ''' <summary>
    ''' Re-runs the active mode's loader so the grid and the button panel follow the new branch.
    ''' Other titles, such as "Split Dine", are not reloaded.
    ''' </summary>
    Private Sub BranchCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BranchCombo.SelectedIndexChanged

        If SelectionTittle.Text = "Dine In" Then
            dineinbtn_Click(sender, e)
        End If
        If SelectionTittle.Text = "Take Away" Then
            takeawaybtn_Click(sender, e)
        End If
        If SelectionTittle.Text = "Delivery" Then
            deliverybtn_Click(sender, e)
        End If
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click

        ' Does nothing when the transaction grid is empty.
        If TransactionsTBLDataGridView1.RowCount <> "0" Then


            ' Copies the current transaction row into InvoiceQPFrm: column 2 is the voucher type,
            ' 1 the voucher name, 3 the number, 4 the party and 76 the stock location. The project
            ' reference is blanked, and Timer1 is enabled before the form is shown.
            InvoiceQPFrm.VoucherType.Text = TransactionsTBLDataGridView1.CurrentRow.Cells(2).Value
            InvoiceQPFrm.VcNameTxt.Text = TransactionsTBLDataGridView1.CurrentRow.Cells(1).Value
            InvoiceQPFrm.VcNoTxt.Text = TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value
            InvoiceQPFrm.ProjectReferNo.Text = ""
            InvoiceQPFrm.partytxt.Text = TransactionsTBLDataGridView1.CurrentRow.Cells(4).Value
            InvoiceQPFrm.StockLocationtxt.Text = TransactionsTBLDataGridView1.CurrentRow.Cells(76).Value
            InvoiceQPFrm.Timer1.Enabled = True
            InvoiceQPFrm.Show()
            InvoiceQPFrm.TopMost = True
        End If
    End Sub
    Private Sub FillByKOTImportMOrderIDToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByKOTImportMOrderIDToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByKOTImportMOrderID(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox2.Text, MBranchToolStripTextBox2.Text, MProcessStatusToolStripTextBox1.Text, MSOrderRefToolStripTextBox1.Text, MOrderIDToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByVcBranchMOPOrderRefToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByVcBranchMOPOrderRefToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByVcBranchMOPOrderRef(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox3.Text, MBranchToolStripTextBox3.Text, MMMopToolStripTextBox.Text, MSOrderRefToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByVcBranchMOPOrderRefOrdIDToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByVcBranchMOPOrderRefOrdIDToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByVcBranchMOPOrderRefOrdID(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox4.Text, MBranchToolStripTextBox4.Text, MMMopToolStripTextBox1.Text, MSOrderRefToolStripTextBox3.Text, MOrderIDToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Works only while MainTransaction2 is visible, an employee is chosen and the order has a held
    ''' voucher; otherwise nothing changes. It loads the voucher for billing, then releases the
    ''' order by clearing its employee, setting it Vacant and saving. Unlike SelectBtn, it leaves
    ''' both hold buttons disabled.
    ''' </summary>
    Private Sub BillingBtn_Click(sender As Object, e As EventArgs) Handles BillingBtn.Click
        If MainTransaction2.Visible = True Then

            If ComboBox2.Text = "" Then

                MsgForm.MsgLabel.Text = "Please select an employee"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else

                If TransactionsTBLDataGridView1.RowCount <> "0" Then
                    MainTransaction2.VcNoTxt.Text = TransactionsTBLDataGridView1.CurrentRow.Cells(3).Value
                    MainTransaction2.HoldTempTxt.Text = "Unhold"
                    MainTransaction2.LoadClickTimer.Enabled = True

                    OrderMgmtDataGridView.CurrentRow.Cells(1).Value = ""
                    OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Vacant"

                    Validate()
                    OrderMgmtBindingSource.EndEdit()
                    OrderMgmtTableAdapter.Update(Me.DordaFenDBDataSet)


                    Me.Close()
                    MainTransaction2.HoldMOPBtn.Text = "ORDER"
                    MainTransaction2.HoldBtn.Text = "ORDER"
                    MainTransaction2.HoldMOPBtn.Enabled = False
                    MainTransaction2.HoldBtn.Enabled = False
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the held transaction lines of the current order into TransactionsTBL and shows its
    ''' employee in ComboBox2. If the order has no held lines, it marks the order free.
    ''' </summary>
    Function GridCellEnter() As String

        ' Any error, such as reading cells when the grid has no current row, jumps to L0 and
        ' returns Nothing without a message, skipping every step after the failing one.
        On Error GoTo L0
        ' Cleared first so that a failed fill does not leave the previous order's lines on screen.
        Me.DordaFenDBDataSet.TransactionsTBL.Clear()
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Filters by the voucher name in MainTransaction2.TittleHead, the branch, payment mode
        ' "Hold", the order reference in column 0 and the order ID in column 12.
        Me.TransactionsTBLTableAdapter.FillByVcBranchMOPOrderRefOrdID(Me.DordaFenDBDataSet.TransactionsTBL, MainTransaction2.TittleHead.Text, BranchCombo.Text, "Hold", OrderMgmtDataGridView.CurrentRow.Cells(0).Value, OrderMgmtDataGridView.CurrentRow.Cells(12).Value)
        TransactionsTBLDataGridView1.Visible = True
        ' Putting the employee in ComboBox2 is what lets SelectBtn and BillingBtn pass their
        ' employee check for an existing order.
        ComboBox2.Text = OrderMgmtDataGridView.CurrentRow.Cells(1).Value
        ' No held lines means nothing is open on the order, so it is freed at once: employee
        ' cleared, status Vacant, row grayed and saved. Merely entering a cell can therefore write
        ' to the database.
        If TransactionsTBLDataGridView1.RowCount = 0 Then
            OrderMgmtDataGridView.CurrentRow.Cells(1).Value = ""
            OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Vacant"
            OrderMgmtDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.LightGray

            Validate()
            OrderMgmtBindingSource.EndEdit()
            OrderMgmtTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
L0:
        Return Nothing
    End Function
End Class
