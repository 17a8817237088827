' Handlers on the transaction form for production costing, a daily record counter, per-branch and
' per-location stock balances, a one-shot rounding timer and the touch product list. The cost
' button reads and rewrites numbered columns of TransactionsTBLDataGridView and ends with
' CalculateTotals, so every derived column is in place before totals are taken. The two stock
' buttons look up the user's entry in UsrPrmiss before opening another form. They then walk that
' form's head grid one row at a time, filtering its transaction binding source for each row. The
' counter and stock handlers open and close their own connections, and each uses a newly created
' command.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when column 1 of the current voucher-setting row is "Production". It spreads the
    ''' raw-material total over the output rows and then recalculates every row's amounts in one
    ''' more pass.
    ''' </summary>
    Private Sub rawcostbtn_Click(sender As Object, e As EventArgs) Handles rawcostbtn.Click
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Then
            ' Sums column 49 of rows whose column 14 is not 1. These are the column 49 values from
            ' before this click, because the last loop rewrites column 49 on every row.
            Dim rawtotal As String = 0
            For i = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(i).Cells(14).Value <> 1 Then
                    rawtotal += TransactionsTBLDataGridView.Rows(i).Cells(49).Value
                End If
            Next
            rawmaterialcosttxt.Text = rawtotal
            ' Removing every minus sign shows a negative total as positive. For example, -1500
            ' becomes 1500, which is the figure divided out below.
            rawmaterialcosttxt.Text = rawmaterialcosttxt.Text.Replace("-", "")


            For i = 0 To TransactionsTBLDataGridView.RowCount - 1
                If TransactionsTBLDataGridView.Rows(i).Cells(14).Value = 1 Then

                    ' Each row with column 14 equal to 1 divides the whole raw total by its own
                    ' column 28. For example, 1500 / 10 gives a column 31 of 150.
                    TransactionsTBLDataGridView.Rows(i).Cells(31).Value = Val(rawmaterialcosttxt.Text) / Val(TransactionsTBLDataGridView.Rows(i).Cells(28).Value)

                    ' Column 33 is brought up to date from the new cost first, by the same rule as
                    ' the loop below, so column 50 uses the current amount.
                    If TransactionsTBLDataGridView.Rows(i).Cells(32).Value <> "0" Then
                        TransactionsTBLDataGridView.Rows(i).Cells(33).Value = (TransactionsTBLDataGridView.Rows(i).Cells(31).Value * TransactionsTBLDataGridView.Rows(i).Cells(32).Value) / 100
                    End If
                    ' Column 50 is column 31 minus column 33. With 150 in column 31 and 10 in
                    ' column 32, column 33 is 15 and column 50 is 135.
                    TransactionsTBLDataGridView.Rows(i).Cells(50).Value = TransactionsTBLDataGridView.Rows(i).Cells(31).Value - TransactionsTBLDataGridView.Rows(i).Cells(33).Value
                End If
            Next

            ' Walks every row and recomputes the derived columns from column 31, discount
            ' percentage column 32, multiplier column 28 and the tax rate columns.
            For i = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' Column 33 is column 31 times the percentage in column 32, divided by 100. Rows
                ' whose column 32 is "0" keep the column 33 they already have.
                If TransactionsTBLDataGridView.Rows(i).Cells(32).Value <> "0" Then
                    TransactionsTBLDataGridView.Rows(i).Cells(33).Value = (TransactionsTBLDataGridView.Rows(i).Cells(31).Value * TransactionsTBLDataGridView.Rows(i).Cells(32).Value) / 100
                End If


                ' In VAT mode the taxable base in column 34 is the net 31 minus 33 only when the
                ' rate in column 27 is not "0"; otherwise it is 0. If the label reads neither VAT
                ' nor GST, column 34 keeps its current value.
                If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                    If TransactionsTBLDataGridView.Rows(i).Cells(27).Value = "0" Then
                        TransactionsTBLDataGridView.Rows(i).Cells(34).Value = "0"
                    Else
                        TransactionsTBLDataGridView.Rows(i).Cells(34).Value = TransactionsTBLDataGridView.Rows(i).Cells(31).Value - TransactionsTBLDataGridView.Rows(i).Cells(33).Value

                    End If
                End If


                If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then

                    ' In GST mode the four rate columns 37, 39, 41 and 43 are added, and any
                    ' nonzero result makes column 34 the net amount.
                    Dim gst As String = TransactionsTBLDataGridView.Rows(i).Cells(37).Value + TransactionsTBLDataGridView.Rows(i).Cells(39).Value + TransactionsTBLDataGridView.Rows(i).Cells(41).Value + TransactionsTBLDataGridView.Rows(i).Cells(43).Value

                    If Val(gst) = "0" Then
                        TransactionsTBLDataGridView.Rows(i).Cells(34).Value = "0"
                    Else

                        TransactionsTBLDataGridView.Rows(i).Cells(34).Value = TransactionsTBLDataGridView.Rows(i).Cells(31).Value - TransactionsTBLDataGridView.Rows(i).Cells(33).Value
                    End If
                End If




                ' Column 35 is the tax on column 34 at the rate in column 27, and column 36 adds
                ' that tax to the net. For example, 135 at 5 gives 6.75 and 141.75.
                TransactionsTBLDataGridView.Rows(i).Cells(35).Value = (TransactionsTBLDataGridView.Rows(i).Cells(34).Value * TransactionsTBLDataGridView.Rows(i).Cells(27).Value) / 100
                TransactionsTBLDataGridView.Rows(i).Cells(36).Value = (TransactionsTBLDataGridView.Rows(i).Cells(31).Value - TransactionsTBLDataGridView.Rows(i).Cells(33).Value) + TransactionsTBLDataGridView.Rows(i).Cells(35).Value
                ' Columns 38, 40, 42 and 44 each apply one of the four rates to column 34 times
                ' column 28. For example, 135 × 10 × 9 / 100 gives 121.5.
                TransactionsTBLDataGridView.Rows(i).Cells(38).Value = (TransactionsTBLDataGridView.Rows(i).Cells(34).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value * TransactionsTBLDataGridView.Rows(i).Cells(37).Value) / 100
                TransactionsTBLDataGridView.Rows(i).Cells(40).Value = (TransactionsTBLDataGridView.Rows(i).Cells(34).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value * TransactionsTBLDataGridView.Rows(i).Cells(39).Value) / 100
                TransactionsTBLDataGridView.Rows(i).Cells(42).Value = (TransactionsTBLDataGridView.Rows(i).Cells(34).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value * TransactionsTBLDataGridView.Rows(i).Cells(41).Value) / 100
                TransactionsTBLDataGridView.Rows(i).Cells(44).Value = (TransactionsTBLDataGridView.Rows(i).Cells(34).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value * TransactionsTBLDataGridView.Rows(i).Cells(43).Value) / 100

                ' Columns 45 to 48 are columns 31, 33, 34 and 35 each times column 28. Column 49
                ' then becomes 45 − 46 + 48, and that is the value the next click's raw total
                ' sums. For rows with column 14 equal to 1, column 54 works out to 0, since column
                ' 50 was just set to 31 minus 33.
                TransactionsTBLDataGridView.Rows(i).Cells(45).Value = TransactionsTBLDataGridView.Rows(i).Cells(31).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value
                TransactionsTBLDataGridView.Rows(i).Cells(46).Value = TransactionsTBLDataGridView.Rows(i).Cells(33).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value
                TransactionsTBLDataGridView.Rows(i).Cells(47).Value = TransactionsTBLDataGridView.Rows(i).Cells(34).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value
                TransactionsTBLDataGridView.Rows(i).Cells(48).Value = TransactionsTBLDataGridView.Rows(i).Cells(35).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value

                'PP NP
                TransactionsTBLDataGridView.Rows(i).Cells(49).Value = TransactionsTBLDataGridView.Rows(i).Cells(45).Value - TransactionsTBLDataGridView.Rows(i).Cells(46).Value + TransactionsTBLDataGridView.Rows(i).Cells(48).Value
                'PA NP
                TransactionsTBLDataGridView.Rows(i).Cells(54).Value = TransactionsTBLDataGridView.Rows(i).Cells(31).Value - TransactionsTBLDataGridView.Rows(i).Cells(50).Value - TransactionsTBLDataGridView.Rows(i).Cells(33).Value
                'NP
                TransactionsTBLDataGridView.Rows(i).Cells(55).Value = TransactionsTBLDataGridView.Rows(i).Cells(54).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value

                'PA DP
                TransactionsTBLDataGridView.Rows(i).Cells(79).Value = TransactionsTBLDataGridView.Rows(i).Cells(50).Value * TransactionsTBLDataGridView.Rows(i).Cells(28).Value

                '--------------Home Currency Recalculation---------------------------------
                If CurrConvCheck.Checked = True Then


                    ' With conversion on, column 88 takes the currency name and column 89 the rate
                    ' text. Columns 90, 92, 94 and 95 divide columns 31, 46, 48 and 49 by that
                    ' rate. For example, 150 at rate 1.5 gives 100 in column 90, and 100 × 10
                    ' gives 1000 in column 91.
                    TransactionsTBLDataGridView.Rows(i).Cells(88).Value = CurrCMB.Text
                    TransactionsTBLDataGridView.Rows(i).Cells(89).Value = CurrAmountTextBox.Text
                    TransactionsTBLDataGridView.Rows(i).Cells(90).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(31).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(91).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(90).Value) * Val(TransactionsTBLDataGridView.Rows(i).Cells(28).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(92).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(46).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(93).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(91).Value) - Val(TransactionsTBLDataGridView.Rows(i).Cells(92).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(94).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(48).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(95).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(49).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
                Else
                    ' Without conversion the rate is fixed at "1", so columns 90 to 95 repeat the
                    ' home amounts through the same formulas.
                    TransactionsTBLDataGridView.Rows(i).Cells(88).Value = "Home Currency"
                    TransactionsTBLDataGridView.Rows(i).Cells(89).Value = "1"
                    TransactionsTBLDataGridView.Rows(i).Cells(90).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(31).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(91).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(90).Value) * Val(TransactionsTBLDataGridView.Rows(i).Cells(28).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(92).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(46).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(93).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(91).Value) - Val(TransactionsTBLDataGridView.Rows(i).Cells(92).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(94).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(48).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
                    TransactionsTBLDataGridView.Rows(i).Cells(95).Value = Val(TransactionsTBLDataGridView.Rows(i).Cells(49).Value) / Val(TransactionsTBLDataGridView.Rows(i).Cells(89).Value)
                End If
            Next
            ' Runs once, after every row has its new values, so the totals take in the whole
            ' recalculation.
            CalculateTotals()
        End If
    End Sub
    ''' <summary>
    ''' Counts the records on the picked date in two tables and shows their sum as the button's
    ''' caption.
    ''' </summary>
    Private Sub FreeLimitBTN_Click(sender As Object, e As EventArgs) Handles FreeLimitBTN.Click
        cndcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        ' Both bounds come from the same picker date, formatted month/day/year, so BETWEEN covers
        ' only that single date value.
        cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSDate between @FromDate And @ToDate"
        cndcmd.Parameters.AddWithValue("@FromDate", DatePicMain.Value.ToString("MM/dd/yyyy"))
        cndcmd.Parameters.AddWithValue("@ToDate", DatePicMain.Value.ToString("MM/dd/yyyy"))
        ' This runs the count once and discards the result. The reader below runs the query again
        ' and supplies the number.
        cndcmd.ExecuteNonQuery()
        Dim SMS As String
        Dim cndreader As SqlDataReader = cndcmd.ExecuteReader
        If cndreader.Read Then SMS = cndreader(0).ToString

        cndcon.Close()

        cndcon.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        If cndcon.State = ConnectionState.Open Then cndcon.Close()
        cndcon.Open()
        ' CreateCommand gives a fresh command, so the first query's parameters are not carried
        ' into this one.
        cndcmd = cndcon.CreateCommand
        cndcmd.CommandType = CommandType.Text
        cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinVoucherDate between @FromDate And @ToDate"
        cndcmd.Parameters.AddWithValue("@FromDate", DatePicMain.Value.ToString("MM/dd/yyyy"))
        cndcmd.Parameters.AddWithValue("@ToDate", DatePicMain.Value.ToString("MM/dd/yyyy"))
        cndcmd.ExecuteNonQuery()
        Dim SMS2 As String
        Dim cndreader2 As SqlDataReader = cndcmd.ExecuteReader
        If cndreader2.Read Then SMS2 = cndreader2(0).ToString

        cndcon.Close()

        ' Val turns each count string into a number before adding. For example, 12 and 30 make a
        ' caption of 42.
        FreeLimitBTN.Text = Val(SMS) + Val(SMS2)

    End Sub

    ''' <summary>
    ''' Shows the custom reference form and keeps it above other windows.
    ''' </summary>
    Private Sub CusRefBtn_Click(sender As Object, e As EventArgs) Handles CusRefBtn.Click

        CustomRefTR.Show()
        CustomRefTR.TopMost = True
    End Sub


    ''' <summary>
    ''' Shows how much of the current row's item each branch holds, unless the user's Branch Stock
    ''' permission is "Block".
    ''' </summary>
    Private Sub BranchStockBtn_Click(sender As Object, e As EventArgs) Handles BranchStockBtn.Click
        Dim CheckPermission As String

        If TransactionsTBLDataGridView.RowCount = "0" Then
            MsgBox("Please select an item.")
        Else


            ' The connection string here is read from Form1's text box, while the counter above
            ' reads MdiMainFrm's.
            con25.ConnectionString = Form1.DTConText.Text

            If con25.State = ConnectionState.Open Then con25.Close()
            con25.Open()

            cmd25 = con25.CreateCommand
            cmd25.CommandType = CommandType.Text

            ' Only a PView value of "Block" stops the form. If no row is found, CheckPermission
            ' stays Nothing, which is not "Block", so the form still opens.
            cmd25.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Branch Stock'"
            cmd25.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
            cmd25.ExecuteNonQuery()

            Dim dr As SqlDataReader

            dr = cmd25.ExecuteReader

            If dr.Read Then
                CheckPermission = dr.Item(0).ToString()

            End If

            con25.Close()

            If CheckPermission = "Block" Then
                MsgBox("User permission denied.")

            Else
                BranchStockFrm.Show()
                BranchStockFrm.TopMost = True
                ' The item code from column 17 of the current transaction row is used in every
                ' filter in the loop.
                BranchStockFrm.ItemCodeTxt.Text = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
                Dim ccount As Integer

                ' The loop makes 49 more passes than there are branch rows. Once the binding
                ' source reaches its last row, MoveNext leaves it there, so those extra passes
                ' recompute that row.
                ccount = BranchStockFrm.BranchHeadTblDataGridView.RowCount + 50
                BranchStockFrm.BranchHeadTblBindingSource.MoveFirst()

                For ck As Integer = 1 To Val(ccount) - 1

                    ' Narrows the stock form's transactions to this item and to the branch in
                    ' column 0 of the current head row.
                    BranchStockFrm.TransactionsTBLBindingSource.Filter = "MItemCode = '" & BranchStockFrm.ItemCodeTxt.Text & "'and MBranch ='" & BranchStockFrm.BranchHeadTblDataGridView.CurrentRow.Cells(0).Value & "'"
                    Dim Summ1 As String

                    Summ1 = 0

                    ' Column 2 of the filtered rows is summed into Summ1, and column 3 is summed
                    ' into Summ2 below.
                    For m As Integer = 0 To BranchStockFrm.TransactionsTBLDataGridView.RowCount - 1
                        Summ1 = Summ1 + BranchStockFrm.TransactionsTBLDataGridView.Rows(m).Cells(2).Value
                    Next

                    Dim Summ2 As String

                    Summ2 = 0

                    For n As Integer = 0 To BranchStockFrm.TransactionsTBLDataGridView.RowCount - 1
                        Summ2 = Summ2 + BranchStockFrm.TransactionsTBLDataGridView.Rows(n).Cells(3).Value
                    Next

                    ' The balance is Summ1 minus Summ2, for example 120 − 45 = 75. It is written
                    ' to column 1 of the head row before moving to the next branch.
                    BranchStockFrm.BranchHeadTblDataGridView.CurrentRow.Cells(1).Value = Val(Summ1) - Val(Summ2)
                    BranchStockFrm.BranchHeadTblBindingSource.MoveNext()


                Next

            End If

        End If
    End Sub  'Branch Stock

    ''' <summary>
    ''' Works like the branch version, but for the stock locations inside the branch named in
    ''' MdiMainFrm.branchlbl, and it is gated by the Location Stock permission.
    ''' </summary>
    Private Sub LocationStockBtn_Click(sender As Object, e As EventArgs) Handles LocationStockBtn.Click
        Dim CheckPermission As String
        If TransactionsTBLDataGridView.RowCount = "0" Then
            MsgBox("Please select an item.")
        Else


            con27.ConnectionString = Form1.DTConText.Text

            If con27.State = ConnectionState.Open Then con27.Close()
            con27.Open()

            cmd27 = con27.CreateCommand
            cmd27.CommandType = CommandType.Text

            cmd27.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Location Stock'"
            cmd27.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
            cmd27.ExecuteNonQuery()

            Dim dr As SqlDataReader

            dr = cmd27.ExecuteReader

            If dr.Read Then
                CheckPermission = dr.Item(0).ToString()

            End If

            con27.Close()

            If CheckPermission = "Block" Then
                MsgBox("User permission denied.")

            Else


                LocationStockFrm.Show()
                LocationStockFrm.TopMost = True
                LocationStockFrm.ItemCodeTxt.Text = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
                Dim ccount As Integer

                ccount = LocationStockFrm.StockLocationHeadDataGridView.RowCount + 50
                LocationStockFrm.StockLocationHeadBindingSource.MoveFirst()

                For ck As Integer = 1 To Val(ccount) - 1

                    ' Adds conditions on the user's branch and on the location in column 0 of the
                    ' current location row.
                    LocationStockFrm.TransactionsTBLBindingSource.Filter = "MItemCode = '" & LocationStockFrm.ItemCodeTxt.Text & "'and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MStkLocation ='" & LocationStockFrm.StockLocationHeadDataGridView.CurrentRow.Cells(0).Value & "'"
                    Dim Summ1 As String

                    Summ1 = 0

                    For m As Integer = 0 To LocationStockFrm.TransactionsTBLDataGridView.RowCount - 1
                        Summ1 = Summ1 + LocationStockFrm.TransactionsTBLDataGridView.Rows(m).Cells(2).Value
                    Next

                    Dim Summ2 As String

                    Summ2 = 0

                    For n As Integer = 0 To LocationStockFrm.TransactionsTBLDataGridView.RowCount - 1
                        Summ2 = Summ2 + LocationStockFrm.TransactionsTBLDataGridView.Rows(n).Cells(3).Value
                    Next

                    ' Each location row gets its column 2 total minus its column 3 total, for
                    ' example 40 − 15 = 25.
                    LocationStockFrm.StockLocationHeadDataGridView.CurrentRow.Cells(1).Value = Val(Summ1) - Val(Summ2)
                    LocationStockFrm.StockLocationHeadBindingSource.MoveNext()


                Next
            End If

        End If
    End Sub 'Location Stock

    ''' <summary>
    ''' Applies an imported rounding amount once, through the form's own plus or minus rounding
    ''' handlers.
    ''' </summary>
    Private Sub importroundtimer_Tick(sender As Object, e As EventArgs) Handles importroundtimer.Tick
        If Val(roundAmttxt.Text) <> 0 Then
            ' Adds the amount to the current rounding value. For example, 0.5 plus 0.25 gives
            ' 0.75.
            RoundTxtBox.Text = Val(RoundTxtBox.Text) + Val(roundAmttxt.Text)
            ' Any symbol other than "+" or "-" changes only the text box and calls neither
            ' handler.
            If roundSymboltxt.Text = "+" Then
                RoundPlsBtn_Click(sender, e)
            End If
            If roundSymboltxt.Text = "-" Then

                RoundMinBtn_Click(sender, e)
            End If
        End If

        ' The timer turns itself off on every tick, even when the amount is 0, so it fires once
        ' each time it is enabled.
        importroundtimer.Enabled = False

    End Sub
    ''' <summary>
    ''' Reloads the items marked "Continue" and the unit conversions, then shows the touch panel
    ''' over the whole form.
    ''' </summary>
    Private Sub btnproductlist_Click(sender As Object, e As EventArgs) Handles btnproductlist.Click
        HeavyItemListTxt.Text = ""
        ItemHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        ItemHeadTblTableAdapter.FillByItemContinuation(Me.DordaFenDBDataSet.ItemHeadTbl, "Continue")
        UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        UnitConvertionHeadTableAdapter.Fill(Me.DordaFenDBDataSet.UnitConvertionHead)

        TouchPanel1.BringToFront()
        TouchPanel1.Dock = DockStyle.Fill


        ' Gives this button the lighter shade and the other four menu buttons the darker one,
        ' which marks the panel now shown.
        btnproductlist.BackColor = Color.FromArgb(127, 69, 100)
        ScanBtnBr.BackColor = Color.FromArgb(89, 15, 56)
        TypeSearchBTN.BackColor = Color.FromArgb(89, 15, 56)
        MenuMainBtn.BackColor = Color.FromArgb(89, 15, 56)
        BatchSelBtn.BackColor = Color.FromArgb(89, 15, 56)

    End Sub

End Class
