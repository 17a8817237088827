' Runs dine-in ordering on the order-taking form. Table buttons are built from the section-head
' grid. Clicking a table either opens its serving orders or, in shift mode, moves the current
' order onto that table. Choosing a category builds item buttons, and each item click adds a line
' to the items grid and recomputes totals. Methods pass data through each grid's CurrentRow rather
' than through parameters, so every step relies on an earlier one having positioned the right row.
' The connection string is read from Form1.DTConText before each database use.
Imports System.IO
Imports System.Data.OleDb
Imports System.Windows.Markup
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing
Imports Microsoft.Reporting.WinForms


Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to the order's old OrderMainNo (orders grid column 19) just before MakeTableVaccant runs
    ''' after a successful shift.
    ''' </summary>
    Dim ordernotemp As String
    ''' <summary>
    ''' Mode flag: while it equals "ShiftTable", clicking a table button moves the current order to
    ''' that table instead of opening it. It is reset to an empty string only after a successful
    ''' shift.
    ''' </summary>
    Dim ShiftTableTemp As String

    Friend WithEvents OrderMainNo As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Reloads the dine-in tables for the branch shown on MdiMainFrm, then rebuilds the buttons so
    ''' they match the new grid contents. "All" drops the location filter; any other text is passed
    ''' as the location.
    ''' </summary>
    Private Sub LocationCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LocationCmb.SelectedIndexChanged
        If LocationCmb.Text = "All" Then
            ' The connection string is set again before each fill, so any change in
            ' Form1.DTConText takes effect on the next reload.
            Me.KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "DINE IN", MdiMainFrm.branchlbl.Text)
        Else
            Me.KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranchLocation(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "DINE IN", MdiMainFrm.branchlbl.Text, LocationCmb.Text)
        End If

        ' Dineinflow reads the grid rows, so it must run after the fill has replaced them.
        Call Dineinflow()
    End Sub

    ''' <summary>
    ''' Resets to every location of the branch, rebuilds the table buttons and switches to the
    ''' dine-in tab.
    ''' </summary>
    Private Sub dineinbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dineinbtn.Click
        LocationCmb.Text = "All"
        Me.KOT_OrderSectionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.KOT_OrderSectionHeadTableAdapter.FillByOrderTypeBranch(Me.DordaFenDBDataSet.KOT_OrderSectionHead, "DINE IN", MdiMainFrm.branchlbl.Text)
        Dineinflow()
        TabControl1.SelectedTab = DineInTab
    End Sub

    ''' <summary>
    ''' Rebuilds one button per table row of the section-head grid. The button's Name and Tag carry
    ''' column 0, which BtnItmDinein_Click later matches to find the row again.
    ''' </summary>
    Public Sub Dineinflow()
        ' Clearing first keeps buttons from piling up across reloads.
        Me.DineinLayoutPanel1.Controls.Clear()

        For Each rowSection As DataGridViewRow In Me.KOT_OrderSectionHeadDataGridView.Rows
            ' The grid's placeholder new row has no table behind it and is skipped.
            If rowSection.IsNewRow Then Continue For

            Dim btnnew As New Button
            Dim btnCount As String = Convert.ToString(rowSection.Cells(0).Value)
            Dim btnOrderMainNo As String = Convert.ToString(rowSection.Cells(6).Value)
            Dim btnTable As String = Convert.ToString(rowSection.Cells(3).Value)

            With btnnew
                ' This line handles both scenarios cleanly
                .Text = If(btnOrderMainNo.Trim() <> "", btnTable & vbCrLf & "(" & btnOrderMainNo & ")", btnTable)

                .Name = "BTN" & btnCount
                .Tag = btnCount
                .Size = New Size(150, 102)
                .FlatStyle = System.Windows.Forms.FlatStyle.Flat
                .Font = New Font("Segoe UI", 10, FontStyle.Bold)
                .ForeColor = Color.White
                .TextAlign = ContentAlignment.BottomCenter
                .ImageAlign = ContentAlignment.TopCenter


                Dim tableStatus As String = Convert.ToString(rowSection.Cells(7).Value)
                ' Only the status text "Serving", in any letter case, marks a table as occupied.
                ' Every other value, including empty, shows it as vacant.
                If tableStatus.Equals("Serving", StringComparison.OrdinalIgnoreCase) Then
                    .BackColor = Color.DarkRed
                    .Image = TableServeingBtn.Image
                Else
                    .BackColor = Color.DarkGreen             ' Vacant
                    .Image = TableEmptyBtn.Image
                End If

            End With

            AddHandler btnnew.Click, AddressOf BtnItmDinein_Click
            Me.DineinLayoutPanel1.Controls.Add(btnnew)

        Next
    End Sub


    ''' <summary>
    ''' Handles every table button. It first makes the clicked table the grid's current row, because
    ''' both branches below read KOT_OrderSectionHeadDataGridView.CurrentRow.
    ''' </summary>
    Private Sub BtnItmDinein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim clickedBtn As Button = DirectCast(sender, Button)
        Dim btnTag As String = clickedBtn.Tag.ToString
        For Each sectionRow As DataGridViewRow In Me.KOT_OrderSectionHeadDataGridView.Rows
            If sectionRow.IsNewRow Then Continue For


            ' The match is made on the text of column 0 against the Tag set in Dineinflow. If no
            ' row matches, the current row stays unchanged.
            If sectionRow.Cells(0).Value.ToString = btnTag Then
                Me.KOT_OrderSectionHeadDataGridView.ClearSelection()


                sectionRow.Selected = True

                ' Setting CurrentCell is what moves CurrentRow; selecting the row alone would not.
                Me.KOT_OrderSectionHeadDataGridView.CurrentCell = sectionRow.Cells(0)

                Exit For
            End If
        Next

        ' Shift mode: the order selected in the orders grid (old OrderMainNo in column 19, OrderNo
        ' in column 1, Branch in column 2) is moved to the clicked table (table in column 3, new
        ' OrderMainNo in column 0, location in column 2).
        If ShiftTableTemp = "ShiftTable" Then
            Try 'update KOT_OrdersV2 set text
                Using conn As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")

                    Dim query4 As String = "
            UPDATE KOT_OrdersV2
            SET
                TablePlatform = @TablePlatform,
                OrderMainNo = @NewOrderMainNo,
                Location = @Location
            WHERE
                OrderMainNo = @OrderMainNo
                AND OrderNo = @OrderNo
                AND Branch = @Branch"

                    Using cmd As New SqlCommand(query4, conn)
                        ' The orders grid is not refilled between these updates, so its current
                        ' row still holds the old keys for both WHERE clauses.
                        cmd.Parameters.AddWithValue("@TablePlatform", Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(3).Value)
                        cmd.Parameters.AddWithValue("@NewOrderMainNo", Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value)
                        cmd.Parameters.AddWithValue("@Location", Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(2).Value)
                        cmd.Parameters.AddWithValue("@OrderMainNo", Me.KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value)
                        cmd.Parameters.AddWithValue("@OrderNo", Me.KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value)
                        cmd.Parameters.AddWithValue("@Branch", Me.KOT_OrdersV2DataGridView.CurrentRow.Cells(2).Value)

                        conn.Open()
                        cmd.ExecuteNonQuery()
                    End Using
                End Using

                ' The item update has its own Try; a failure here is passed on to the outer Catch,
                ' so the status update, vacating and message do not run.
                Try '_____ 23jan 2024

                    ' The items are moved with the same old and new keys as the order header, so
                    ' both tables stay linked by the new OrderMainNo.
                    Using conn As New SqlConnection(Form1.DTConText.Text)
                        Dim queryItems As String = "
            UPDATE KOT_Items
            SET Idendifier = @Idendifier,
                OrderMainNo = @NewOrderMainNo
            WHERE OrderMainNo = @OrderMainNo
              AND OrderNo = @OrderNo
              AND Branch = @Branch
        "

                        Using cmd As New SqlCommand(queryItems, conn)
                            cmd.Parameters.AddWithValue("@Idendifier", Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(3).Value)
                            cmd.Parameters.AddWithValue("@NewOrderMainNo", Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value)
                            cmd.Parameters.AddWithValue("@OrderMainNo", Me.KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value)
                            cmd.Parameters.AddWithValue("@OrderNo", Me.KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value)
                            cmd.Parameters.AddWithValue("@Branch", Me.KOT_OrdersV2DataGridView.CurrentRow.Cells(2).Value)

                            conn.Open()
                            cmd.ExecuteNonQuery()
                        End Using
                    End Using
                Catch ex As Exception
                    ' Rethrowing sends item-update failures to the outer handler, which shows the
                    ' message and leaves shift mode set.
                    Throw
                End Try
                '__________________________

                UpdateStatus()

                ' The value is read only after both updates, but from the unrefreshed grid, so it
                ' is still the old OrderMainNo.
                ordernotemp = KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value.ToString

                Call MakeTableVaccant()

                MsgBox("TABLE Successfully Shifted.")

                ShiftTableTemp = ""
                TabControl1.SelectedTab = HomeTab
                ' Leaving here skips the normal open-table path below.
                Exit Sub

            Catch ex As Exception
                ' On any failure ShiftTableTemp stays "ShiftTable", so the next table click tries
                ' the shift again.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try


        Else
            Me.KOT_OrdersV2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Loads only the clicked table's orders that are still "Serving", using column 0 of
            ' the section row as the OrderMainNo.
            Me.KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(0).Value, "Serving")
            TabControl1.SelectedTab = ProcessingTab
            Call MakeOrderCompleted()
            ' With no serving orders the table goes straight to ordering. Otherwise the start tab
            ' offers billing, and "bill to selected" is hidden when only one order exists.
            If KOT_OrdersV2DataGridView.RowCount = 0 Then
                TabControl2.SelectedTab = OrderingTab
                Call ColorRows()
            Else
                TabControl2.SelectedTab = GetStartTab
                Call CenterPanel()
                Call VisibleRadio()
                RadioButton1.Visible = True
                BilltoAll.Visible = True
                RadioButton2.Visible = True
                BilltoSelectedBtn.Visible = True
                BilltoSelectedBtn.Dock = DockStyle.Left
                If KOT_OrdersV2DataGridView.RowCount = 1 Then
                    RadioButton2.Visible = False
                    BilltoSelectedBtn.Visible = False
                Else
                    RadioButton2.Visible = True
                    BilltoSelectedBtn.Visible = True

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Designer-style toolbar filter; any failure is shown as a message box rather than raised.
    ''' </summary>
    Private Sub FillByLedLedgerTypeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Manual refill of the orders grid from the toolbar text boxes, with errors shown as a message
    ''' box.
    ''' </summary>
    Private Sub FillByOrderMainNOrderStatuToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByOrderMainNOrderStatuToolStripButton.Click
        Try
            Me.KOT_OrdersV2TableAdapter.FillByOrderMainNOrderStatu(Me.DordaFenDBDataSet.KOT_OrdersV2, OrderMainNoToolStripTextBox.Text, OrderStatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the item buttons for the entered category. It needs at least one table row and a
    ''' current category row, because both are read below.
    ''' </summary>
    Private Sub CategoryHeadDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CategoryHeadDataGridView.CellEnter
        If Me.KOT_OrderSectionHeadDataGridView.RowCount = 0 Then Exit Sub
        If Me.CategoryHeadDataGridView.CurrentRow Is Nothing Then Exit Sub

        Dim selectedCategory As String = CategoryHeadDataGridView.CurrentRow.Cells(0).Value.ToString

        ' Doubling single quotes keeps the value inside the filter literal. For example, "Chef's"
        ' becomes "Chef''s".
        Dim filterCat As String = selectedCategory.Replace("'", "''")
        ' The filter narrows ItemHeadTblDataGridView, which the button loop below reads row by
        ' row.
        Me.ItemHeadTblBindingSource.Filter = "ItemCategory='" & filterCat & "'"


        ' Walking backwards keeps the indexes valid while controls are removed. Only a control
        ' whose Text equals the fixed literal on the next line is kept.
        For i As Integer = Me.FlowLayoutPanel2.Controls.Count - 1 To 0 Step -1
            If Me.FlowLayoutPanel2.Controls.Item(i).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                Dim oldCtl As Control = Me.FlowLayoutPanel2.Controls.Item(i)
                Dim oldFont As Font = oldCtl.Font
                Me.FlowLayoutPanel2.Controls.RemoveAt(i)
                Dim oldBtn As Button = TryCast(oldCtl, Button)
                ' Each item button owns a resized bitmap created below, so the bitmap is disposed
                ' together with the button.
                If oldBtn IsNot Nothing AndAlso oldBtn.Image IsNot Nothing Then oldBtn.Image.Dispose()
                oldCtl.Dispose()
                ' A control that has no font of its own returns the panel's font, which must not
                ' be disposed here.
                If oldFont IsNot Me.FlowLayoutPanel2.Font Then oldFont.Dispose()
            End If
        Next

        ''______________________________________________

        Dim bnn As Integer = 12 ' default retail
        ' Column 4 of the current table row picks which item column is used as the price: 12, 13
        ' or 14. Any other text keeps 12. Additemtolist repeats the same choice.
        Select Case Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(4).Value.ToString
            Case "Retail Price" : bnn = 12
            Case "WholeSale Price" : bnn = 13
            Case "Maximum Retail Price" : bnn = 14
        End Select

        ' The loop bound is inclusive, so up to 151 rows are read. Example: RowCount 5 (four items
        ' plus the new row) gives batchSize 4; row 4 is the new row and is skipped. RowCount 0
        ' gives -1, and no buttons are made.
        Dim batchSize As Integer = Math.Min(Me.ItemHeadTblDataGridView.RowCount - 1, 150)
        For y As Integer = 0 To batchSize
            If Me.ItemHeadTblDataGridView.Rows(y).IsNewRow Then Continue For

            Dim btn As New Button With {
                        .Size = New System.Drawing.Size(100, 135),
                        .TextAlign = System.Drawing.ContentAlignment.BottomCenter,
                        .ImageAlign = System.Drawing.ContentAlignment.TopCenter,
                        .FlatStyle = System.Windows.Forms.FlatStyle.Flat,
                        .BackColor = Color.White,
                        .ForeColor = Color.Black,
                        .Font = New Font("Segoe UI", 8, FontStyle.Regular)
            }

            Dim tbtxtname As String = If(Me.ItemHeadTblDataGridView.Rows(y).Cells(1).Value, "").ToString()
            Dim tbtxtbarcode As String = If(Me.ItemHeadTblDataGridView.Rows(y).Cells(3).Value, "").ToString()
            Dim tbtxtitemcode As String = If(Me.ItemHeadTblDataGridView.Rows(y).Cells(4).Value, "").ToString()

            Dim tbtxtprice As Decimal = 0D
            ' A missing or unparsable price leaves 0, so the label shows "(0.000)" instead of
            ' failing.
            Decimal.TryParse(If(Me.ItemHeadTblDataGridView.Rows(y).Cells(bnn).Value, "0").ToString(), tbtxtprice)

            btn.Text = tbtxtname & vbCrLf & "(" & tbtxtprice.ToString("0.000") & ")"
            ' Name keeps cell 3 (ItemCode), which also names the picture file. Tag keeps cell 4
            ' (ItemBarcode), which BtnItm_Click2 filters on.
            btn.Name = tbtxtbarcode
            btn.Tag = tbtxtitemcode

            ' The picture file is named after column 3 and looked up under the Items folder of
            ' MdiMainFrm's path.
            Dim imgPath As String = tbtxtbarcode & ".jpg"
            Dim imageFolder As String = MdiMainFrm.PathTxt.Text & "\Items\"

            If System.IO.File.Exists(imageFolder & imgPath) Then

                ' The source image is stretched to the button width and 90 pixels high on a white
                ' bitmap. The Using block disposes the loaded image once it has been copied.
                Using orig As Image = Image.FromFile(imageFolder & imgPath)
                    Dim targetHeight As Integer = 90
                    Dim bmp As New Bitmap(btn.Width, targetHeight)

                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
                        g.DrawImage(orig, New Rectangle(0, 0, btn.Width, targetHeight))
                    End Using

                    btn.Image = bmp
                End Using
            End If


            AddHandler btn.Click, AddressOf BtnItm_Click2
            Me.FlowLayoutPanel2.Controls.Add(btn)
        Next
    End Sub

    ''' <summary>
    ''' Filters the item list down to the rows whose ItemBarcode equals the button's Tag.
    ''' Additemtolist then copies from ItemHeadTblDataGridView.CurrentRow, so this filter decides
    ''' which item's columns are used.
    ''' </summary>
    Private Sub BtnItm_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim clickedBtn As Button = DirectCast(sender, Button)
        Me.ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & clickedBtn.Tag.ToString().Replace("'", "''") & "'"
        Additemtolist()
    End Sub

    ''' <summary>
    ''' Appends one order line for the current table and the current item. All later cell writes
    ''' target the new row, because AddNew makes it current.
    ''' </summary>
    Private Sub Additemtolist()
        Me.KOT_ItemsBindingSource.AddNew()

        Me.KOT_ItemsDataGridView.CurrentRow.Cells(1).Value = Date.Now
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(2).Value = 1
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(3).Value = 1

        Me.KOT_ItemsDataGridView.CurrentRow.Cells(4).Value = "Waiter"

        ' Columns 5 to 8 copy the table's values from the current section-head row, so the table
        ' chosen in BtnItmDinein_Click decides where the line belongs.
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(5).Value = Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(5).Value '"Tap & Eat"
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(6).Value = Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(1).Value ''revised on 11 nov"Platform3"
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(7).Value = Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(2).Value '"Branch"



        Me.KOT_ItemsDataGridView.CurrentRow.Cells(8).Value = Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(3).Value '"TableNo12"
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(9).Value = "Serving"

        Me.KOT_ItemsDataGridView.CurrentRow.Cells(10).Value = Me.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(11).Value = Me.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value ' "itemname3"
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(12).Value = Me.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value 'Price 1200
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(13).Value = Me.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value 'discount 10
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(14).Value = Me.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value 'VAT
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(15).Value = Me.ItemHeadTblDataGridView.CurrentRow.Cells(41).Value 'AddOns Enable
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(16).Value = 1 ' no of pcs
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(17).Value = Me.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value 'Qty unit
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(19).Value = Me.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value ' discount

        Dim bnn As Integer = 12 ' default retail
        Select Case Me.KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(4).Value.ToString
            Case "Retail Price" : bnn = 12
            Case "WholeSale Price" : bnn = 13
            Case "Maximum Retail Price" : bnn = 14
        End Select

        ' DBNull counts as 0. Val reads only the leading number of the text, so non-numeric text
        ' also gives 0.
        Dim disc As Decimal = If(IsDBNull(Me.KOT_ItemsDataGridView.CurrentRow.Cells(19).Value), 0D, CDec(Val(Me.KOT_ItemsDataGridView.CurrentRow.Cells(19).Value)))


        ' The sale price comes from the column chosen by the Select Case above, the same choice
        ' used for the button label.
        Dim y As Decimal = If(IsDBNull(Me.ItemHeadTblDataGridView.CurrentRow.Cells(bnn).Value), 0D, CDec(Val(Me.ItemHeadTblDataGridView.CurrentRow.Cells(bnn).Value)))
        Dim computedInc As Decimal


        If disc > 0D Then
            ' Column 18 stores the price with the percentage removed, and CalculateTotals adds it
            ' back. Example: price 10 at 5% gives 10 / 1.05 = 9.5238, rounded to 9.524;
            ' CalculateTotals then gives 9.524 × 1.05 = 10.0002, rounded to 10.000.
            computedInc = y / (1D + (disc / 100D))
        Else
            computedInc = y
        End If

        Me.KOT_ItemsDataGridView.CurrentRow.Cells(18).Value = Math.Round(computedInc, 3)

        Dim kk As Decimal = Val(Me.KOT_ItemsDataGridView.CurrentRow.Cells(16).Value)

        '_____from add on sent
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(21).Value = MdiMainFrm.UserLBL.Text
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(22).Value = "Customer make later"
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(23).Value = "Customer address make later"
        Me.KOT_ItemsDataGridView.CurrentRow.Cells(24).Value = "note make later"

        ' The add-ons window opens only for the exact text "Enable" in item column 41.
        If Convert.ToString(Me.ItemHeadTblDataGridView.CurrentRow.Cells(41).Value) = "Enable" Then
            OpenAddOns()
        End If

        ' OpenAddOns shows its window without waiting, so the totals are computed at once from the
        ' values just written.
        CalculateTotals()


    End Sub

    ''' <summary>
    ''' Passes the current line's name, code and rate (column 18) to the add-ons window, starts its
    ''' timer and keeps the window on top.
    ''' </summary>
    Private Function OpenAddOns() As String

        AddOns.ItemNameTxt.Text = Me.KOT_ItemsDataGridView.CurrentRow.Cells(11).Value
        AddOns.itemcodelbl.Text = Me.KOT_ItemsDataGridView.CurrentRow.Cells(10).Value
        AddOns.TempName.Text = Me.KOT_ItemsDataGridView.CurrentRow.Cells(11).Value
        AddOns.PresentRate.Text = Me.KOT_ItemsDataGridView.CurrentRow.Cells(18).Value


        AddOns.Timer1.Enabled = True
        AddOns.TopMost = True
        AddOns.Show()
    End Function

    ''' <summary>
    ''' Recomputes the current line's amount (column 20), then sums column 20 over every line into
    ''' TotalAmtLBL. It reads CurrentRow, so it must run while the edited line is current.
    ''' </summary>
    Public Sub CalculateTotals()


        ' An empty grid has no CurrentRow to read.
        If KOT_ItemsDataGridView.RowCount = 0 Then Exit Sub

        '--- 1. read current-row values ---------------------------------------------------------------
        Dim unitAfterDisc As Decimal = CDec(KOT_ItemsDataGridView.CurrentRow.Cells(18).Value)   ' col-18
        ' Column 16 is the piece count, which Additemtolist sets to 1.
        Dim pcs As Decimal = CDec(KOT_ItemsDataGridView.CurrentRow.Cells(16).Value)             ' col-16
        Dim addOnPct As Decimal = If(IsDBNull(KOT_ItemsDataGridView.CurrentRow.Cells(19).Value), 0D, CDec(KOT_ItemsDataGridView.CurrentRow.Cells(19).Value))       ' col-19 (%)

        '--- 2. price after add-on, rounded to 3 dp ---------------------------------------------------
        Dim priceAfterAddOn As Decimal =
            Math.Round(unitAfterDisc * (1D + (addOnPct / 100D)), 3)

        '--- 3. total for the current line ------------------------------------------------------------
        Dim amount As Decimal = Math.Round(priceAfterAddOn * pcs, 3)
        ' Example: unit 9.524, 5%, 2 pieces: 9.524 × 1.05 = 10.0002, rounded to 10.000; × 2 =
        ' 20.000.
        KOT_ItemsDataGridView.CurrentRow.Cells(20).Value = amount              ' store line total

        '--- 4. grand total ------------------------------- FAST
        Dim totallk As Decimal = 0D                         ' only one declaration

        ' The grand total is summed again from every stored line amount, so it also picks up
        ' changes made to other lines.
        For Each dgvRow As DataGridViewRow In KOT_ItemsDataGridView.Rows
            If Not dgvRow.IsNewRow Then
                Dim cellVal = dgvRow.Cells(20).Value
                If cellVal IsNot Nothing AndAlso Not IsDBNull(cellVal) Then
                    ' Val turns each stored amount into a number; empty or DBNull cells are
                    ' skipped rather than counted.
                    totallk += Val(cellVal)
                End If
            End If
        Next

        ' The label always shows three decimals, matching the rounding used for line amounts.
        TotalAmtLBL.Text = totallk.ToString("0.000")

    End Sub

    ''' <summary>
    ''' Takes the next daily order number for the table's column-5 value and shows it in
    ''' ordernumbtxt. Any database error is shown in a message box.
    ''' </summary>
    Private Sub GenOrderNo()
        Try
            Using conn As New SqlConnection(Form1.DTConText.Text)
                conn.Open()

                Dim newOrder As Integer

                '1.  Get the NEXT number directly from the DB
                Dim cmdGet As New SqlCommand("SELECT ISNULL(KotDailyOrderNo,0) + 1 FROM CompanyTBL WHERE ComBranch=@ComBranch", conn)

                cmdGet.Parameters.AddWithValue("@ComBranch",
                   KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(5).Value.ToString())

                ' The +1 is done inside the SELECT, and a NULL counter counts as 0, so the first
                ' number is 1. If no CompanyTBL row matches, ExecuteScalar returns Nothing, which
                ' Convert.ToInt32 turns into 0.
                newOrder = Convert.ToInt32(cmdGet.ExecuteScalar())          ' ← actual next number
                ordernumbtxt.Text = newOrder.ToString()                     ' show in UI

                '2.  Write the same number back (unchanged otherwise)
                Dim cmdUpd As New SqlCommand("UPDATE CompanyTBL SET KotDailyOrderNo=@KotDailyOrderNo WHERE ComBranch=@ComBranch", conn)

                ' Storing the number just issued makes the next call return one more. Example:
                ' stored 41 gives 42, which is written back; the next call gives 43.
                cmdUpd.Parameters.AddWithValue("@KotDailyOrderNo", newOrder)
                cmdUpd.Parameters.AddWithValue("@ComBranch",
                   KOT_OrderSectionHeadDataGridView.CurrentRow.Cells(5).Value.ToString())

                cmdUpd.ExecuteNonQuery()                                    ' no increment logic
            End Using

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
