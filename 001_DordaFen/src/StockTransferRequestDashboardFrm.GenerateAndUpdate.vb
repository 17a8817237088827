' Lists stock order requests on a dashboard, lets the user change their status, and sends chosen
' requests into MainTransaction2. GenerateBtn picks a table adapter query from the request
' direction in RequestSelectionCmb and the scope in the three radio buttons, always asking for
' status "Requested". It then sets which grid columns show, and it may narrow the rows with a
' binding source filter built from the voucher open in MainTransaction2. Entering a grid cell
' works out the stock on hand for that row's item. Import and Update each write to the current
' request row with two separate UPDATE statements (status first, then the appended note), reusing
' the shared con and cmd fields and reopening con before each statement.
Imports System.Data.SqlClient
Partial Public Class StockTransferRequestDashboardFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each toolstrip fill handler passes the raw textbox text straight to the adapter query. Any
    ''' exception is shown as a message box instead of being passed on.
    ''' </summary>
    Private Sub FillByinreqlocationToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByinreqlocationToolStripButton.Click
        Try
            Me.StockOrderRequestTableAdapter.FillByinreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, ORToLocationToolStripTextBox.Text, ORStatusToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByoutreqbranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByoutreqbranchToolStripButton.Click
        Try
            Me.StockOrderRequestTableAdapter.FillByoutreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, ORBranchToolStripTextBox.Text, ORStatusToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByoutreqlocationToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByoutreqlocationToolStripButton.Click
        Try
            Me.StockOrderRequestTableAdapter.FillByoutreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, ORLocationToolStripTextBox.Text, ORStatusToolStripTextBox3.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every activation, not just at load, so the shape matches the form's size at that
    ''' moment and follows any resize made while the form was inactive.
    ''' </summary>
    Private Sub StockTransferRequestDashboardFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Makes two passes on the same RequestSelectionCmb text: the first chooses the fill query, the
    ''' second sets column visibility and filters. The filter is cleared first so a filter from an
    ''' earlier run cannot hide the new rows. If the combo text matches neither string, nothing is
    ''' filled and the grid keeps its old rows, now unfiltered.
    ''' </summary>
    Private Sub GenerateBtn_Click(sender As Object, e As EventArgs) Handles GenerateBtn.Click
        StockOrderRequestBindingSource.RemoveFilter()
        If RequestSelectionCmb.Text = "Incomig Requests" Then
            If RadioButton1.Checked = True Then
                ' The connection string is set again from Form1 before every fill, so the adapter
                ' always targets the connection Form1 holds at that moment. A SqlConnection
                ' accepts a new ConnectionString only while closed, and the fill opens and closes
                ' it itself.
                Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.StockOrderRequestTableAdapter.FillByinreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Requested")
            End If
            If RadioButton2.Checked = True Then
                Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.StockOrderRequestTableAdapter.FillByinreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Requested")
            End If
        End If

        If RequestSelectionCmb.Text = "Outgoing Requests" Then
            If RadioButton1.Checked = True Then
                Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.StockOrderRequestTableAdapter.FillByoutreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Requested")
                ' The Filter stays on the binding source until another assignment replaces it.
                ' It is removed at the start of this method.
                StockOrderRequestBindingSource.Filter = "ORToBranch <> ''"
            End If
            If RadioButton2.Checked = True Then
                Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.StockOrderRequestTableAdapter.FillByoutreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Requested")
            End If
            If RadioButton3.Checked = True Then
                Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' The supplier argument is passed empty here; narrowing to one supplier happens
                ' later in this method through the binding source filter, when a purchase order
                ' voucher is open.
                Me.StockOrderRequestTableAdapter.FillByOutBranchSupplier(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "", "Requested")
            End If
        End If

        ' Sets a base visibility for the direction, and the chosen radio button then overrides it.
        ' Traced for incoming: RadioButton1 leaves only column 2 of columns 2 to 6 visible,
        ' RadioButton2 only column 3, and RadioButton3 only column 6. Columns outside 2 to 6 are
        ' never touched.
        If RequestSelectionCmb.Text = "Incomig Requests" Then
            StockOrderRequestDataGridView.Columns(2).Visible = False
            StockOrderRequestDataGridView.Columns(3).Visible = False
            StockOrderRequestDataGridView.Columns(4).Visible = False
            StockOrderRequestDataGridView.Columns(5).Visible = True
            StockOrderRequestDataGridView.Columns(6).Visible = False


            If RadioButton1.Checked = True Then

                StockOrderRequestDataGridView.Columns(3).Visible = False
                StockOrderRequestDataGridView.Columns(5).Visible = False
                StockOrderRequestDataGridView.Columns(2).Visible = True
                StockOrderRequestDataGridView.Columns(4).Visible = False

                ' Applies only while MainTransaction2 is on screen with a "Stock Transfer" voucher
                ' selected. The rows are then narrowed to those whose ORBranch equals that form's
                ' destination branch. Single quotes are doubled so a name containing an apostrophe
                ' stays one literal in the filter expression.
                If MainTransaction2.Visible = True Then
                    If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
                        StockOrderRequestBindingSource.Filter = "ORBranch = '" & MainTransaction2.DestBranchCmb.Text.Replace("'", "''") & "'"

                    End If
                End If

            End If

            If RadioButton2.Checked = True Then
                StockOrderRequestDataGridView.Columns(2).Visible = False
                StockOrderRequestDataGridView.Columns(4).Visible = False
                StockOrderRequestDataGridView.Columns(3).Visible = True
                StockOrderRequestDataGridView.Columns(5).Visible = False

                ' Same narrowing as the branch case, but for "Location Transfer" vouchers and
                ' matched on ORLocation against MainTransaction2's destination location.
                If MainTransaction2.Visible = True Then
                    If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                        StockOrderRequestBindingSource.Filter = "ORLocation = '" & MainTransaction2.DestLocationCombo.Text.Replace("'", "''") & "'"

                    End If
                End If

            End If

            If RadioButton3.Checked = True Then
                StockOrderRequestDataGridView.Columns(2).Visible = False
                StockOrderRequestDataGridView.Columns(3).Visible = False
                StockOrderRequestDataGridView.Columns(4).Visible = False
                StockOrderRequestDataGridView.Columns(5).Visible = False
                StockOrderRequestDataGridView.Columns(6).Visible = True
            End If

        End If


        ' Outgoing starts with columns 3 and 4 shown. Traced: RadioButton1 ends with only column 4
        ' visible, RadioButton2 only column 5, and RadioButton3 only column 6.
        If RequestSelectionCmb.Text = "Outgoing Requests" Then
            StockOrderRequestDataGridView.Columns(2).Visible = False
            StockOrderRequestDataGridView.Columns(3).Visible = True
            StockOrderRequestDataGridView.Columns(4).Visible = True
            StockOrderRequestDataGridView.Columns(5).Visible = False
            StockOrderRequestDataGridView.Columns(6).Visible = False

            If RadioButton1.Checked = True Then
                StockOrderRequestDataGridView.Columns(3).Visible = False
                StockOrderRequestDataGridView.Columns(5).Visible = False
                StockOrderRequestDataGridView.Columns(2).Visible = False
                StockOrderRequestDataGridView.Columns(4).Visible = True
                StockOrderRequestDataGridView.Columns(6).Visible = False

            End If

            If RadioButton2.Checked = True Then
                StockOrderRequestDataGridView.Columns(2).Visible = False
                StockOrderRequestDataGridView.Columns(4).Visible = False
                StockOrderRequestDataGridView.Columns(3).Visible = False
                StockOrderRequestDataGridView.Columns(5).Visible = True
                StockOrderRequestDataGridView.Columns(6).Visible = False
            End If

            If RadioButton3.Checked = True Then
                StockOrderRequestDataGridView.Columns(2).Visible = False
                StockOrderRequestDataGridView.Columns(3).Visible = False
                StockOrderRequestDataGridView.Columns(4).Visible = False
                StockOrderRequestDataGridView.Columns(5).Visible = False
                StockOrderRequestDataGridView.Columns(6).Visible = True

                ' For a "Purchase Order" voucher, the rows are narrowed to the supplier named in
                ' MainTransaction2's party box. This also makes up for the empty supplier passed
                ' to the fill.
                If MainTransaction2.Visible = True Then
                    If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
                        StockOrderRequestBindingSource.Filter = "ORToSupplier = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'"
                    End If
                End If
            End If


        End If


    End Sub

    ''' <summary>
    ''' While the branch/supplier scope is checked, the direction is pinned to outgoing, because
    ''' GenerateBtn has a query for that scope only under "Outgoing Requests".
    ''' </summary>
    Private Sub RequestSelectionCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RequestSelectionCmb.SelectedIndexChanged
        If RadioButton3.Checked Then
            RequestSelectionCmb.Text = "Outgoing Requests"

        End If
    End Sub

    ''' <summary>
    ''' Chooses which picker is shown. The hidden combo keeps its text, and GenerateBtn and
    ''' CellEnter read BranchCmb or LocationCmb according to the radio buttons, not according to
    ''' visibility.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        BranchCmb.Visible = True
        LocationCmb.Visible = False

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        BranchCmb.Visible = False
        LocationCmb.Visible = True
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub StatusCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StatusCmb.SelectedIndexChanged

    End Sub

    Private Sub StockOrderRequestDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles StockOrderRequestDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs one database round trip each time any cell is entered, even when moving within the same
    ''' row. It reads the item code from column 8 and writes the available quantity into column 11
    ''' of the current row.
    ''' </summary>
    Private Sub StockOrderRequestDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles StockOrderRequestDataGridView.CellEnter
        Dim itemCode As String = StockOrderRequestDataGridView.CurrentRow.Cells(8).Value.ToString() ' Get item code

        Dim totalInQty As Decimal = 0
        Dim totalOutQty As Decimal = 0

        Dim query As String = ""

        Dim branchName As String = ""
        Dim locationName As String = ""

        ' The branch/supplier scope uses the branch query too, so supplier requests show the
        ' branch's stock. Both parameters are always added later; the one the chosen query does
        ' not name is sent but not used.
        If RadioButton1.Checked = True Or RadioButton3.Checked = True Then
            branchName = BranchCmb.Text
            query = "SELECT ISNULL(SUM(MQtyIN), 0), ISNULL(SUM(MQtyOUT), 0) FROM TransactionsTBL WHERE MBranch = @BranchName AND MItemCode = @ItemCode"
        ElseIf RadioButton2.Checked = True Then
            locationName = LocationCmb.Text
            query = "SELECT ISNULL(SUM(MQtyIN), 0), ISNULL(SUM(MQtyOUT), 0) FROM TransactionsTBL WHERE MStkLocation = @LocationName AND MItemCode = @ItemCode"
        End If


        ' Open connection and execute the query
        Using conn As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            conn.Open()
            Using cmd As New SqlCommand(query, conn)
                cmd.Parameters.AddWithValue("@BranchName", branchName)
                cmd.Parameters.AddWithValue("@LocationName", locationName)
                cmd.Parameters.AddWithValue("@ItemCode", itemCode)
                Using sdr As SqlDataReader = cmd.ExecuteReader()
                    ' ISNULL turns an item with no transactions into 0 and 0, so the result is 0
                    ' rather than DBNull. Example: inflows of 50 and 30 with one outflow of 25
                    ' give 80 - 25 = 55.
                    If sdr.Read() Then
                        ' Get the summed values
                        totalInQty = Convert.ToDecimal(sdr(0))  ' MQtyIN
                        totalOutQty = Convert.ToDecimal(sdr(1))  ' MQtyOUT
                    End If
                End Using
            End Using
        End Using

        ' Subtract MQtyOut from MQtyIN
        Dim availableQty As Decimal = totalInQty - totalOutQty

        ' Display the result in the DataGridView (Cell 12)
        StockOrderRequestDataGridView.CurrentRow.Cells(11).Value = availableQty
    End Sub

    Private Sub FillByoutsupplierToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByoutsupplierToolStripButton.Click
        Try
            Me.StockOrderRequestTableAdapter.FillByoutsupplier(Me.DordaFenDBDataSet.StockOrderRequest, ORToSupplierToolStripTextBox.Text, ORStatusToolStripTextBox4.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByOutBranchSupplierToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByOutBranchSupplierToolStripButton.Click
        Try
            Me.StockOrderRequestTableAdapter.FillByOutBranchSupplier(Me.DordaFenDBDataSet.StockOrderRequest, ORBranchToolStripTextBox1.Text, ORToSupplierToolStripTextBox1.Text, ORStatusToolStripTextBox5.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        RequestSelectionCmb.Text = "Outgoing Requests"
        BranchCmb.Visible = True
        LocationCmb.Visible = False

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        StockTransferRequestForm.Show()
        StockTransferRequestForm.TopMost = True

    End Sub

    Private Sub importBtn_Click(sender As Object, e As EventArgs) Handles importBtn.Click


        MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"


        ' The loop runs RowCount times: with 5 rows, xRows is 6 and i goes from 1 to 5. The grid
        ' follows the binding source, so MoveFirst and MoveNext decide which row CurrentRow gives.
        Dim xRows As Integer = StockOrderRequestDataGridView.RowCount + 1
        StockOrderRequestBindingSource.MoveFirst()

        Dim qtyValue As Object
        For i As Integer = 1 To Val(xRows) - 1

            ' Rows whose quantity in column 12 is DBNull, Nothing, blank or gives 0 from Val are
            ' skipped. Val also turns non-numeric text into 0, so "abc" is skipped, while "12abc"
            ' reads as 12 and is processed.
            qtyValue = StockOrderRequestDataGridView.CurrentRow.Cells(12).Value

            ' Check if qtyValue is empty or 0
            If IsDBNull(qtyValue) OrElse qtyValue Is Nothing OrElse qtyValue.ToString().Trim() = "" OrElse Val(qtyValue) = 0 Then
            Else
                ' con is a shared field and may still be open from an earlier statement. It is
                ' closed before the connection string is assigned and then opened again for this
                ' statement.
                con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()

                cmd = con.CreateCommand()
                cmd.CommandType = CommandType.Text

                ' Update the status in StockOrderRequest
                cmd.CommandText = "Update StockOrderRequest SET ORStatus = 'Transferred' Where ORID = @ORID;"
                ' Column 13 holds the row's ORID. An empty cell is sent as DBNull, and WHERE ORID
                ' = NULL matches no rows in SQL, so nothing is updated.
                cmd.Parameters.AddWithValue("@ORID", If(StockOrderRequestDataGridView.CurrentRow.Cells(13).Value, DBNull.Value))
                cmd.ExecuteNonQuery()
                con.Close()

                ' Prepare the transfer note
                Dim existingNote As String = ORNotesTextBox.Text ' Get the existing note
                ' The note is built from the form's controls rather than the database.
                ' ORNotesTextBox supplies the existing text, and the time comes from RTimeLBL,
                ' which Timer1 refreshes.
                Dim currentDate As String = RDate.Text
                Dim currentTime As String = RTimeLBL.Text
                Dim username As String = MdiMainFrm.UserLBL.Text
                Dim branchName As String = BranchCmb.Text

                ' Gives a block of the form "Transferred - Date : d, Time : t", then User, Branch
                ' and Qty lines, a blank line, and a dashed separator. The Branch line uses
                ' BranchCmb even when location scope is selected.
                Dim transferredText As String = "Transferred - Date : " + currentDate + ", Time : " + currentTime + vbNewLine + "User : " & username & vbNewLine & "Branch : " & branchName & vbNewLine & "Qty : " & StockOrderRequestDataGridView.CurrentRow.Cells(12).Value & vbNewLine & "" & vbNewLine & "-------------------------------------------------------"

                ' Append the transfer note to the existing note in ORNotesTextBox
                Dim updatedNote As String = existingNote + vbNewLine + vbNewLine + transferredText

                ' Update ORNotes with updatedNote
                con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()

                cmd = con.CreateCommand()
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "Update StockOrderRequest SET ORNotes = @ORNotes Where ORID = @ORID;"
                cmd.Parameters.AddWithValue("@ORNotes", updatedNote)
                cmd.Parameters.AddWithValue("@ORID", If(StockOrderRequestDataGridView.CurrentRow.Cells(13).Value, DBNull.Value))
                cmd.ExecuteNonQuery()
                con.Close()

                ' Puts the item code from column 8 into MainTransaction2's search box and adds it
                ' with AddClick. It then writes this row's quantity into column 28 of that form's
                ' current row before calling CalculateValues, so the calculation sees the imported
                ' quantity.
                MainTransaction2.SearchText2.Text = StockOrderRequestDataGridView.CurrentRow.Cells(8).Value
                MainTransaction2.SearchText2.Focus()
                MainTransaction2.AddClick()
                MainTransaction2.TransactionsTBLDataGridView.Focus()
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = StockOrderRequestDataGridView.CurrentRow.Cells(12).Value
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
                MainTransaction2.CalculateValues()
            End If
            ' Advances the binding source on every pass, including skipped rows, so each iteration
            ' handles exactly one row.
            StockOrderRequestBindingSource.MoveNext()
        Next

        ' The dashboard closes once all rows are processed, and focus goes back to
        ' MainTransaction2's search box, ready for further entries.
        Me.Close()
        MainTransaction2.SearchText2.Focus()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' 12-hour time with AM/PM, for example 02:05:09 PM. Notes record whatever this label held
        ' at its last tick.
        RTimeLBL.Text = Date.Now.ToString("hh:mm:ss tt")
    End Sub

    ''' <summary>
    ''' Follows the same two-statement pattern as import, but for the current row only. The new
    ''' status comes from UpdateCmb, and the note block also carries the free text from UpdateNote.
    ''' </summary>
    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()

        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        ' Update the status in StockOrderRequest
        cmd.CommandText = "Update StockOrderRequest SET ORStatus = @ORStatus Where ORID = @ORID;"
        cmd.Parameters.AddWithValue("@ORStatus", UpdateCmb.Text)
        cmd.Parameters.AddWithValue("@ORID", If(StockOrderRequestDataGridView.CurrentRow.Cells(13).Value, DBNull.Value))
        cmd.ExecuteNonQuery()
        con.Close()

        ' Prepare the transfer note
        Dim existingNote As String = ORNotesTextBox.Text ' Get the existing note
        Dim currentDate As String = RDate.Text
        Dim currentTime As String = RTimeLBL.Text
        Dim username As String = MdiMainFrm.UserLBL.Text
        Dim branchName As String = BranchCmb.Text

        ' The block starts with the chosen status instead of "Transferred" and has no Qty line.
        ' The user's note sits between blank lines before the separator.
        Dim transferredText As String = UpdateCmb.Text + " - Date : " + currentDate + ", Time : " + currentTime + vbNewLine + "User : " & username & vbNewLine & "Branch : " & branchName & vbNewLine + vbNewLine + UpdateNote.Text + vbNewLine + vbNewLine + "-------------------------------------------------------"

        ' Append the transfer note to the existing note in ORNotesTextBox
        Dim updatedNote As String = existingNote + vbNewLine + vbNewLine + transferredText

        ' Update ORNotes with updatedNote
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()

        cmd = con.CreateCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "Update StockOrderRequest SET ORNotes = @ORNotes Where ORID = @ORID;"
        cmd.Parameters.AddWithValue("@ORNotes", updatedNote)
        cmd.Parameters.AddWithValue("@ORID", If(StockOrderRequestDataGridView.CurrentRow.Cells(13).Value, DBNull.Value))
        cmd.ExecuteNonQuery()
        con.Close()

        ' After both writes, a confirmation message appears, the panel hides and the note box is
        ' cleared. UpdateChainge is then called, as it is after closing the panel and after a
        ' search.
        MsgForm.MsgLabel.Text = "The record has been updated successfully."
        MsgForm.Show()
        MsgForm.TopMost = True
        updatePnl.Visible = False
        UpdateNote.Text = ""
        UpdateChainge()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the update panel with UpdateCmb preset to the current row's status from column 14,
        ' so leaving it unchanged writes the same status back.
        updatePnl.Visible = True
        UpdateCmb.Text = StockOrderRequestDataGridView.CurrentRow.Cells(14).Value
    End Sub

    Private Sub CloseUpdateBtn_Click(sender As Object, e As EventArgs) Handles CloseUpdateBtn.Click
        ' Closes the panel without writing anything; the typed note is thrown away.
        updatePnl.Visible = False
        UpdateNote.Text = ""
        UpdateChainge()
    End Sub

    Private Sub SearchBtn_Click(sender As Object, e As EventArgs) Handles SearchBtn.Click
        ' Search does only what the update and close handlers also finish with: a call to
        ' UpdateChainge.
        UpdateChainge()
    End Sub
End Class
