' Loads stock order requests into the dashboard grid, lets the user edit and save them, and moves
' the form when the user drags a label. The Load handler fills the branch and location lookup
' tables and sets the default combo texts and radio button that UpdateChainge compares against.
' UpdateChainge refetches StockOrderRequest through the shared table adapter for the chosen
' status, direction and mode. It then sets which of grid columns 2 to 6 show and may narrow the
' rows through the BindingSource filter, reading MainTransaction2's current voucher when that form
' is visible. The three MoveLbl handlers share drag, mousex and mousey, so MouseDown must run
' before MouseMove has any effect. The save item writes DataSet changes through
' TableAdapterManager, and a toolbar button fills from two text boxes.
Imports System.Data.SqlClient
Partial Public Class StockTransferRequestDashboardFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads StockOrderRequest for the chosen status, direction and RadioButton mode. It then
    ''' sets which of grid columns 2 to 6 are shown, and may narrow the rows with a BindingSource
    ''' filter. The four status blocks differ only in the status string passed to the fills, so a
    ''' change to one must be copied to the other three. If StatusCmb.Text or
    ''' RequestSelectionCmb.Text matches none of the compared strings exactly, nothing is refilled
    ''' and no column changes.
    ''' </summary>
    Private Function UpdateChainge() As String
        ' Clearing first means each call starts from every fetched row. Each later Filter
        ' assignment replaces the previous one rather than adding to it, so at most one filter is
        ' in force when the method returns. This removal runs even when no status block matches,
        ' so an unknown status still drops the previous filter while keeping the old rows and
        ' columns.
        StockOrderRequestBindingSource.RemoveFilter()
        ' The four status checks are separate If statements rather than ElseIf. StatusCmb.Text can
        ' equal only one of the four strings, so at most one block runs per call.
        If StatusCmb.Text = "Requested" Then
            ' The text must match the string set in the Load handler character for character. If
            ' either copy changes alone, incoming requests no longer load.
            If RequestSelectionCmb.Text = "Incomig Requests" Then
                ' RadioButton1 fills by BranchCmb and RadioButton2 by LocationCmb. RadioButton3 is
                ' used only by the outgoing fills, which pass BranchCmb.
                If RadioButton1.Checked = True Then
                    ' The connection string is copied from Form1 before every fill, so a change to
                    ' Form1.DTConText between calls takes effect on the next refresh.
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Worked case: status "Requested", incoming, RadioButton1 with BranchCmb
                    ' showing a branch. This fill gets that branch and "Requested". The column
                    ' block below then shows only column 2, and narrows the rows to
                    ' MainTransaction2's destination branch if a "Stock Transfer" voucher is
                    ' current there.
                    Me.StockOrderRequestTableAdapter.FillByinreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Requested")
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' LocationCmb.Text is read whatever the combo's visibility, so the value it
                    ' holds is what the query receives even if the combo was hidden by Load.
                    Me.StockOrderRequestTableAdapter.FillByinreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Requested")
                End If
            End If
            If RequestSelectionCmb.Text = "Outgoing Requests" Then
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Outgoing branch mode passes the same BranchCmb.Text as incoming branch mode.
                    ' Direction is decided only by which adapter query runs, not by a different
                    ' combo.
                    Me.StockOrderRequestTableAdapter.FillByoutreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Requested")
                    ' This keeps only the fetched rows whose ORToBranch is not empty. The filter
                    ' is removed at the start of this method.
                    StockOrderRequestBindingSource.Filter = "ORToBranch <> ''"
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Outgoing location mode sets no filter here or in the column block below, so
                    ' every fetched row stays visible.
                    Me.StockOrderRequestTableAdapter.FillByoutreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Requested")
                End If
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' The supplier fill takes the branch, an empty string and the status, in that
                    ' order, so the status is the fourth argument here but the third in the other
                    ' fills. Any ORToSupplier filter is set later, in the column block.
                    Me.StockOrderRequestTableAdapter.FillByOutBranchSupplier(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "", "Requested")
                End If
            End If
            ' Each direction first sets defaults for columns 2 to 6, and the RadioButton block
            ' then overrides some of them. The result is that exactly one of these columns shows.
            ' Incoming: RadioButton1 shows 2, RadioButton2 shows 3, RadioButton3 shows 6.
            ' Outgoing: RadioButton1 shows 4, RadioButton2 shows 5, RadioButton3 shows 6. The
            ' overrides must stay after the defaults, or the defaults win.
            If RequestSelectionCmb.Text = "Incomig Requests" Then
                Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                ' Column 5 stays visible only through this default. Each incoming RadioButton
                ' block hides it, so it remains shown only when none of the three radio buttons is
                ' checked.
                Me.StockOrderRequestDataGridView.Columns(5).Visible = True
                Me.StockOrderRequestDataGridView.Columns(6).Visible = False
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    ' Rows are narrowed to the destination branch chosen in MainTransaction2 only
                    ' when that form is shown and its voucher grid's current row names "Stock
                    ' Transfer". The check reads CurrentRow,
                    ' so that grid needs a current row whenever MainTransaction2 is visible.
                    If MainTransaction2.Visible = True Then
                        ' The cell value is an Object compared with a String, so the comparison is
                        ' done as text and must equal "Stock Transfer" exactly.
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
                            ' Doubling each single quote keeps the name inside the filter's quoted
                            ' literal. A destination branch typed as North's becomes ORBranch =
                            ' 'North''s'. Without the doubling, the quote would end the literal
                            ' early and setting Filter would throw a syntax error.
                            StockOrderRequestBindingSource.Filter = "ORBranch = '" & MainTransaction2.DestBranchCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
                ' Unlike the RadioButton1 block, this block does not touch column 6. It stays
                ' hidden because the incoming defaults above already set it to False.
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    If MainTransaction2.Visible = True Then
                        ' Same as the branch case, for a "Location Transfer" voucher and the
                        ' destination location chosen in MainTransaction2.
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                            ' No filter was set earlier in this path, since incoming location
                            ' fills set none, so this location filter is the only one applied.
                            StockOrderRequestBindingSource.Filter = "ORLocation = '" & MainTransaction2.DestLocationCombo.Text.Replace("'", "''") & "'"

                        End If
                    End If
                End If
                ' No fill runs for incoming requests with RadioButton3. The table keeps whatever
                ' rows the last fill left, and only the columns change.
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = True
                End If
            End If
            ' Outgoing defaults show columns 3 and 4. Each outgoing RadioButton block below sets
            ' all five columns, so these defaults survive only when no radio button is checked.
            If RequestSelectionCmb.Text = "Outgoing Requests" Then
                Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                Me.StockOrderRequestDataGridView.Columns(3).Visible = True
                Me.StockOrderRequestDataGridView.Columns(4).Visible = True
                Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                Me.StockOrderRequestDataGridView.Columns(6).Visible = False
                ' This block sets no filter, so the ORToBranch filter applied right after the
                ' outgoing branch fill stays in force on the rows shown with column 4.
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = False

                End If
                ' Worked case: outgoing, RadioButton2. The fill used LocationCmb.Text and no
                ' filter was set, so every fetched row shows and only column 5 of the five is
                ' visible.
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = False

                End If
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = True
                    ' For outgoing supplier requests, rows are narrowed to the party chosen in
                    ' MainTransaction2 when its current voucher is a "Purchase Order".
                    If MainTransaction2.Visible = True Then
                        ' In this path the supplier filter is the only filter that can be set,
                        ' because outgoing supplier fills set none before it.
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
                            ' An empty PartyMain gives ORToSupplier = '', which shows only rows
                            ' whose ORToSupplier equals an empty string. A supplier name
                            ' containing a quote is doubled the same way as the branch case.
                            StockOrderRequestBindingSource.Filter = "ORToSupplier = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
            End If
        End If

        ' Same as the "Requested" block, passing "Rejected" to the fills and keeping the same
        ' column and filter rules.
        If StatusCmb.Text = "Rejected" Then
            ' Worked case: status "Rejected", incoming, RadioButton2 with a location chosen.
            ' FillByinreqlocation gets that location and "Rejected", and the column block shows
            ' only column 3. A "Location Transfer" voucher current in a visible MainTransaction2
            ' then narrows the rows to its destination location.
            If RequestSelectionCmb.Text = "Incomig Requests" Then
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByinreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Rejected")
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByinreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Rejected")
                End If
            End If
            ' For rejected outgoing requests, RadioButton1 ends with the ORToBranch filter and
            ' only column 4 visible. RadioButton2 ends with no filter and only column 5 visible.
            If RequestSelectionCmb.Text = "Outgoing Requests" Then
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByoutreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Rejected")
                    StockOrderRequestBindingSource.Filter = "ORToBranch <> ''"
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByoutreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Rejected")
                End If
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' A status change for the supplier query must edit this fourth argument, not
                    ' the third, which here is the empty string.
                    Me.StockOrderRequestTableAdapter.FillByOutBranchSupplier(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "", "Rejected")
                End If
            End If
            ' Fills and column settings test RequestSelectionCmb.Text in separate blocks, and the
            ' fills come first. If a fill throws, the exception leaves the method before any
            ' column or voucher filter in this status block is changed.
            If RequestSelectionCmb.Text = "Incomig Requests" Then
                Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                Me.StockOrderRequestDataGridView.Columns(5).Visible = True
                Me.StockOrderRequestDataGridView.Columns(6).Visible = False
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    If MainTransaction2.Visible = True Then
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
                            StockOrderRequestBindingSource.Filter = "ORBranch = '" & MainTransaction2.DestBranchCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
                ' Worked case for incoming location mode: with MainTransaction2 hidden, the
                ' voucher check is skipped entirely and the grid shows all fetched rejected rows
                ' under column 3.
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    If MainTransaction2.Visible = True Then
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                            StockOrderRequestBindingSource.Filter = "ORLocation = '" & MainTransaction2.DestLocationCombo.Text.Replace("'", "''") & "'"

                        End If
                    End If
                End If
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = True
                End If
            End If
            ' The outgoing column rules here match the "Requested" block column for column. A new
            ' column added to one status block must be added to all four, or the grid layout will
            ' depend on the chosen status.
            If RequestSelectionCmb.Text = "Outgoing Requests" Then
                Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                Me.StockOrderRequestDataGridView.Columns(3).Visible = True
                Me.StockOrderRequestDataGridView.Columns(4).Visible = True
                Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                Me.StockOrderRequestDataGridView.Columns(6).Visible = False
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = False

                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = False

                End If
                ' Worked case: rejected, outgoing, RadioButton3. The supplier fill ran with the
                ' branch and "Rejected", only column 6 shows, and a current "Purchase Order"
                ' voucher narrows the rows to MainTransaction2's party.
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = True
                    If MainTransaction2.Visible = True Then
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
                            StockOrderRequestBindingSource.Filter = "ORToSupplier = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
            End If
        End If
        ' Same as the "Requested" block, passing "Transferred" to the fills.
        If StatusCmb.Text = "Transferred" Then

            ' Worked case: status "Transferred", incoming, RadioButton1. FillByinreqbranch gets
            ' BranchCmb.Text and "Transferred", and only column 2 shows.
            If RequestSelectionCmb.Text = "Incomig Requests" Then
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByinreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Transferred")
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByinreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Transferred")
                End If
            End If
            If RequestSelectionCmb.Text = "Outgoing Requests" Then
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' The fill and the filter run back to back, so once this line runs, rows whose
                    ' ORToBranch is empty stay in the DataTable but are hidden from the grid.
                    Me.StockOrderRequestTableAdapter.FillByoutreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Transferred")
                    StockOrderRequestBindingSource.Filter = "ORToBranch <> ''"
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByoutreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Transferred")
                End If
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Transferred supplier requests are fetched by branch only. The supplier
                    ' narrowing, if any, comes later from MainTransaction2's party through the
                    ' BindingSource.
                    Me.StockOrderRequestTableAdapter.FillByOutBranchSupplier(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "", "Transferred")
                End If
            End If
            If RequestSelectionCmb.Text = "Incomig Requests" Then
                Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                Me.StockOrderRequestDataGridView.Columns(5).Visible = True
                Me.StockOrderRequestDataGridView.Columns(6).Visible = False
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    If MainTransaction2.Visible = True Then
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
                            StockOrderRequestBindingSource.Filter = "ORBranch = '" & MainTransaction2.DestBranchCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    If MainTransaction2.Visible = True Then
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                            StockOrderRequestBindingSource.Filter = "ORLocation = '" & MainTransaction2.DestLocationCombo.Text.Replace("'", "''") & "'"

                        End If
                    End If
                End If
                ' No incoming fill exists for RadioButton3, so the status chosen in StatusCmb does
                ' not affect which rows this mode shows. Only the columns differ from the previous
                ' view.
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = True
                End If
            End If
            If RequestSelectionCmb.Text = "Outgoing Requests" Then
                Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                Me.StockOrderRequestDataGridView.Columns(3).Visible = True
                Me.StockOrderRequestDataGridView.Columns(4).Visible = True
                Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                Me.StockOrderRequestDataGridView.Columns(6).Visible = False
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = False

                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = False

                End If
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = True
                    If MainTransaction2.Visible = True Then
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
                            StockOrderRequestBindingSource.Filter = "ORToSupplier = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
            End If
        End If

        ' Same as the "Requested" block, passing "Hold" to the fills.
        If StatusCmb.Text = "Hold" Then
            ' "Hold" is the last of the four statuses. Any other StatusCmb text, including an
            ' empty one, leaves the table and columns as they were.
            If RequestSelectionCmb.Text = "Incomig Requests" Then
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByinreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Hold")
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByinreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Hold")
                End If
            End If
            If RequestSelectionCmb.Text = "Outgoing Requests" Then
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Worked case: status "Hold", outgoing, RadioButton1. The fill gets
                    ' BranchCmb.Text and "Hold", the ORToBranch filter hides rows with an empty
                    ' ORToBranch, and only column 4 shows.
                    Me.StockOrderRequestTableAdapter.FillByoutreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "Hold")
                    StockOrderRequestBindingSource.Filter = "ORToBranch <> ''"
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.StockOrderRequestTableAdapter.FillByoutreqlocation(Me.DordaFenDBDataSet.StockOrderRequest, LocationCmb.Text, "Hold")
                End If
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' The status "Hold" goes in the fourth argument here, after the empty string,
                    ' as in the other three supplier fills.
                    Me.StockOrderRequestTableAdapter.FillByOutBranchSupplier(Me.DordaFenDBDataSet.StockOrderRequest, BranchCmb.Text, "", "Hold")
                End If
            End If

            ' The incoming defaults are applied even for RadioButton3, where no fill ran. The
            ' RadioButton3 block then hides 2 to 5 and shows only 6.
            If RequestSelectionCmb.Text = "Incomig Requests" Then
                Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                Me.StockOrderRequestDataGridView.Columns(5).Visible = True
                Me.StockOrderRequestDataGridView.Columns(6).Visible = False
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    If MainTransaction2.Visible = True Then
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Then
                            StockOrderRequestBindingSource.Filter = "ORBranch = '" & MainTransaction2.DestBranchCmb.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    If MainTransaction2.Visible = True Then
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                            StockOrderRequestBindingSource.Filter = "ORLocation = '" & MainTransaction2.DestLocationCombo.Text.Replace("'", "''") & "'"

                        End If
                    End If
                End If
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = True
                End If
            End If
            If RequestSelectionCmb.Text = "Outgoing Requests" Then
                Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                Me.StockOrderRequestDataGridView.Columns(3).Visible = True
                Me.StockOrderRequestDataGridView.Columns(4).Visible = True
                Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                Me.StockOrderRequestDataGridView.Columns(6).Visible = False
                If RadioButton1.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = False

                End If
                If RadioButton2.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = True
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = False

                End If
                ' A supplier filter is applied only while MainTransaction2 is visible. Otherwise
                ' all held outgoing supplier rows fetched for the branch show under column 6.
                If RadioButton3.Checked = True Then
                    Me.StockOrderRequestDataGridView.Columns(2).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(3).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(4).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(5).Visible = False
                    Me.StockOrderRequestDataGridView.Columns(6).Visible = True
                    If MainTransaction2.Visible = True Then
                        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then
                            StockOrderRequestBindingSource.Filter = "ORToSupplier = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'"
                        End If
                    End If
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Keeps the cursor's offset from the form's top-left corner constant, so the form follows the
    ''' cursor. Example: with Left at 100 and the button pressed at cursor X 130, mousex is 30.
    ''' Moving the cursor to X 200 then sets Left to 170.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        ' drag is True only between MouseDown and MouseUp on MoveLbl, so passing the cursor over
        ' the label without pressing a button does nothing.
        If drag Then
            ' Top and Left are both taken from Cursor.Position minus the offsets saved at
            ' MouseDown, so the form moves by exactly as far as the cursor has moved since the
            ' press.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' The offset is taken in screen coordinates from Cursor.Position, the same coordinates the
    ''' move handler uses. e.X and e.Y are relative to MoveLbl and would not match.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Worked case: with Top at 50 and the press at cursor Y 65, mousey is 15, and while
        ' dragging the form's top stays 15 pixels above the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Clearing drag stops MouseMove from moving the form once the button is released. Refresh
    ''' repaints the form after the move.
    ''' </summary>
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Closing does not save. Edits in DordaFenDBDataSet are written only if the save item ran
    ''' before.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validate commits the value in the focused control, and EndEdit commits the pending row edit
    ''' to the DataTable. Both must run before UpdateAll, or the last edit made in the grid is not
    ''' written. UpdateAll writes the pending changes of the DataSet tables for which
    ''' TableAdapterManager has adapters.
    ''' </summary>
    Private Sub StockOrderRequestBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StockOrderRequestBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.StockOrderRequestBindingSource.EndEdit()
        ' The BindingSource filter only hides rows in the grid. Edits, additions and deletions on
        ' rows hidden by a filter are written too.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub StockTransferRequestDashboardFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets the connection string before its Fill, since the connection is opened
        ' with whatever string it holds at that moment.
        Me.StockLocationHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The lookup tables are filled before their filter and the defaults are applied, so the
        ' BranchIsEnable filter acts on rows that are already loaded.
        Me.StockLocationHeadTableAdapter.Fill(Me.DordaFenDBDataSet.StockLocationHead)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' Only branches whose BranchIsEnable holds "Enable" are listed.
        BranchHeadTblBindingSource.Filter = "BranchIsEnable = 'Enable'"
        ' These defaults select incoming requests, status "Requested" and branch mode. The strings
        ' must equal the ones UpdateChainge compares, or it matches no block.
        RequestSelectionCmb.Text = "Incomig Requests"
        ' After these three lines, a call to UpdateChainge would fill incoming "Requested" rows by
        ' BranchCmb.Text and show only column 2 among columns 2 to 6.
        StatusCmb.Text = "Requested"
        RadioButton1.Checked = True
        ' Branch mode is the default and fills by BranchCmb, so the location picker starts hidden.
        LocationCmb.Visible = False
        ' The branch starts as the main form's current branch. Users can change it only when the
        ' main form's branch label is enabled.
        BranchCmb.Text = MdiMainFrm.branchlbl.Text
        ' BranchCmb.Enabled ends up equal to the main form's branchlbl.Enabled, since both
        ' branches of the If copy that value.
        If MdiMainFrm.branchlbl.Enabled = True Then
            BranchCmb.Enabled = True

        Else
            BranchCmb.Enabled = False
        End If
        ' Date.Today carries midnight as its time, so RDate starts on the current date with no
        ' time of day.
        RDate.Value = Date.Today
    End Sub

    ''' <summary>
    ''' Fills from the toolbar text boxes instead of the form's combos and radio buttons. Any
    ''' exception is shown in a message box and the form stays open.
    ''' </summary>
    Private Sub FillByinreqbranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByinreqbranchToolStripButton.Click
        Try
            ' This fill sets neither the connection string nor the BindingSource filter nor the
            ' columns. It uses the connection the adapter already holds and keeps any filter left
            ' by UpdateChainge.
            Me.StockOrderRequestTableAdapter.FillByinreqbranch(Me.DordaFenDBDataSet.StockOrderRequest, ORToBranchToolStripTextBox.Text, ORStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            ' Only ex.Message is shown, without the exception type or stack trace.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
