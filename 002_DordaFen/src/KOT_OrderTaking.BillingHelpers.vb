' Members of the KOT screen that only 001's copy of this class has, copied verbatim from it
' (001_DordaFen/src/KOT_OrderTaking.vb, .OlderOrderEntry.vb, .OlderKotPrinting.vb,
' .OlderCategorySearch.vb): the helpers that the KOT billing piece
' (001_DordaFen/src/KOT_OrderTaking.OrderFlows.vb) calls, the line and order totals that AddOns and
' QtyPOSFrm recalculate through CalculateTotals, the view switch of the two radio buttons, and the
' settings button that opens the tables and counters (.OlderKotPrinting.vb's SectionBtn).
' Their controls are created in KOT_OrderTaking.BillingLayout.Designer.vb.
Namespace Global.DordaFen
Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Colours each category row from a 30-colour palette cycled by row index, so the 31st row
    ''' (index 30, 30 Mod 30 = 0) takes DarkBlue again, like the first.
    ''' </summary>
    Private Sub ColorRows()
        Dim rowColors() As Color = {
        Color.DarkBlue, Color.LightYellow, Color.DarkGreen, Color.LightPink, Color.Navy,
        Color.LightGreen, Color.Brown, Color.LightBlue, Color.DarkRed, Color.Khaki,
        Color.Teal, Color.LightSalmon, Color.DarkMagenta, Color.Turquoise, Color.DarkOrange,
        Color.Plum, Color.Black, Color.Gold, Color.Purple, Color.PaleGreen,
        Color.Maroon, Color.Aquamarine, Color.Olive, Color.MistyRose, Color.SlateBlue,
        Color.LemonChiffon, Color.DarkCyan, Color.Bisque, Color.Indigo, Color.LightCoral
    }

        ' The loop runs to the last index, which includes the grid's new row; the IsNewRow test
        ' skips it, so only data rows are coloured.
        Dim totalRows = CategoryHeadDataGridView.Rows.Count - 1

        For i As Integer = 0 To totalRows
            If Not CategoryHeadDataGridView.Rows(i).IsNewRow Then
                Dim bgColor As Color = rowColors(i Mod rowColors.Length)

                With CategoryHeadDataGridView.Rows(i).DefaultCellStyle
                    .BackColor = bgColor

                    ' Perceived brightness picks the text colour: DarkBlue (0,0,139) gives about
                    ' 15.8, under 128, so white text; LightYellow (255,255,224) gives about 251.4,
                    ' so black text.
                    Dim luminance As Double = bgColor.R * 0.299 + bgColor.G * 0.587 + bgColor.B * 0.114
                    If luminance < 128 Then
                        .ForeColor = Color.White
                    Else
                        .ForeColor = Color.Black
                    End If

                    ' Selection colours repeat the normal ones, so a selected row looks the same
                    ' as when it is not selected.
                    .SelectionBackColor = bgColor
                    .SelectionForeColor = .ForeColor
                End With
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recomputes only the current row's line total into column 20, then adds up column 20 of every
    ''' row for the order total. Example: unit price after discount 2.500 with a 10% add-on gives
    ''' 2.750, and 3 pieces give 8.250.
    ''' </summary>
    Public Sub CalculateTotals()


        ' CurrentRow is read below, so an empty grid leaves the total label unchanged.
        If KOT_ItemsDataGridView.RowCount = 0 Then Exit Sub

        '--- 1. read current-row values ---------------------------------------------------------------
        Dim unitAfterDisc As Decimal = CDec(KOT_ItemsDataGridView.CurrentRow.Cells(18).Value)   ' col-18
        Dim pcs As Decimal = CDec(KOT_ItemsDataGridView.CurrentRow.Cells(16).Value)             ' col-16
        ' Only the add-on percentage treats DBNull as 0; columns 18 and 16 go straight to CDec.
        Dim addOnPct As Decimal = If(IsDBNull(KOT_ItemsDataGridView.CurrentRow.Cells(19).Value), 0D, CDec(KOT_ItemsDataGridView.CurrentRow.Cells(19).Value))       ' col-19 (%)

        '--- 2. price after add-on, rounded to 3 dp ---------------------------------------------------
        Dim priceAfterAddOn As Decimal =
            Math.Round(unitAfterDisc * (1D + (addOnPct / 100D)), 3)

        '--- 3. total for the current line ------------------------------------------------------------
        Dim amount As Decimal = Math.Round(priceAfterAddOn * pcs, 3)
        ' The line total is stored before the sum, so the grand total already includes this row's
        ' new value.
        KOT_ItemsDataGridView.CurrentRow.Cells(20).Value = amount              ' store line total

        '--- 4. grand total ------------------------------- FAST
        Dim totallk As Decimal = 0D                         ' only one declaration

        For Each dgvRow As DataGridViewRow In KOT_ItemsDataGridView.Rows
            If Not dgvRow.IsNewRow Then
                Dim cellVal = dgvRow.Cells(20).Value
                If cellVal IsNot Nothing AndAlso Not IsDBNull(cellVal) Then
                    ' Rows whose column 20 is Nothing or DBNull add nothing to the total.
                    totallk += Val(cellVal)
                End If
            End If
        Next

        TotalAmtLBL.Text = totallk.ToString("0.000")

    End Sub

    ''' <summary>
    ''' Loads the Serving items for the selected order's column 19 value and the signed-in branch,
    ''' then totals column 20 of the second items grid into Total2LBL. VisibleRadio shows this radio
    ''' for dine-in orders.
    ''' </summary>
    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        If RadioButton1.Checked = True Then

            Me.KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.KOT_ItemsTableAdapter.FillByFillByOrderMainNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, KOT_OrdersV2DataGridView.CurrentRow.Cells(19).Value, "Serving", MdiMainFrm.branchlbl.Text)
            Dim total As Decimal
            total = 0.000
            For Each row As DataGridViewRow In KOT_ItemsDataGridView1.Rows
                If Not row.IsNewRow Then
                    If row.Cells(20).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(20).Value) Then
                        total += Val(row.Cells(20).Value)
                    End If
                End If
            Next
            ' Show in label
            Total2LBL.Text = total.ToString("0.000")

        End If
    End Sub

    ''' <summary>
    ''' Same as RadioButton1_Click, but items are matched on the order's column 1 value instead of
    ''' column 19.
    ''' </summary>
    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        If RadioButton2.Checked = True Then

            Me.KOT_ItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.KOT_ItemsTableAdapter.FillByFillByOrderNoStatusBranch(Me.DordaFenDBDataSet.KOT_Items, KOT_OrdersV2DataGridView.CurrentRow.Cells(1).Value, "Serving", MdiMainFrm.branchlbl.Text)
            Dim total As Decimal
            total = 0.000
            For Each row As DataGridViewRow In KOT_ItemsDataGridView1.Rows
                If Not row.IsNewRow Then
                    If row.Cells(20).Value IsNot Nothing AndAlso Not IsDBNull(row.Cells(20).Value) Then
                        total += Val(row.Cells(20).Value)
                    End If
                End If
            Next
            ' Show in label
            Total2LBL.Text = total.ToString("0.000")

        End If
    End Sub

    ''' <summary>
    ''' The button's Tag names a section. The matching section row is made current, because the
    ''' orders query reads its value from CurrentRow. If no row matches, the previously current
    ''' section is used.
    ''' </summary>
    Private Sub BtnItmPlatforms_Click(sender As Object, e As EventArgs)


        Dim btn As Button = DirectCast(sender, Button)
        Dim selectedSection As String = btn.Tag.ToString()

        ' Find highlighted section in KOT_OrderSectionHeadDataGridView
        For Each row As DataGridViewRow In KOT_OrderSectionHeadDataGridView.Rows
            If row.IsNewRow Then Continue For
            ' Highlight row matching selected section
            If row.Cells(0).Value.ToString() = selectedSection Then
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

        ' With no Serving orders in the section, the ordering tab opens and the category rows are
        ' recoloured.
        If KOT_OrdersV2DataGridView.RowCount = 0 Then
            TabControl2.SelectedTab = OrderingTab

            ColorRows()

        Else

            TabControl2.SelectedTab = GetStartTab
            CenterPanel()

            ' VisibleRadio chooses and checks a radio from the order type. The lines after it then
            ' always show the order-wise radio and button, whatever VisibleRadio chose.
            VisibleRadio()
            RadioButton1.Visible = False
            BilltoAll.Visible = False
            RadioButton2.Visible = True
            BilltoSelectedBtn.Visible = True
            BilltoSelectedBtn.Dock = DockStyle.Fill

        End If

    End Sub

    ''' <summary>
    ''' Shows the default instance of the section form and keeps it above other windows.
    ''' </summary>
    Private Sub SectionBtn_Click(sender As Object, e As EventArgs) Handles SectionBtn.Click
        KOT_OrderSectionFrm.Show()
        KOT_OrderSectionFrm.TopMost = True
    End Sub

    ''' <summary>
    ''' Column 3 equal to "DINE IN" switches to whole-order billing (RadioButton1, BilltoAll). Any
    ''' other order type uses RadioButton2 and BilltoSelectedBtn. With no orders, nothing changes.
    ''' </summary>
    Private Sub VisibleRadio()

        If KOT_OrdersV2DataGridView.RowCount <> 0 Then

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
End Class
End Namespace
