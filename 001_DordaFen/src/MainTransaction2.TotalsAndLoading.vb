' Computes the footer totals of a voucher's line grid and loads a voucher's header and lines from
' SQL Server, alongside several form event handlers. CalculateTotals sums fixed column indexes of
' TransactionsTBLDataGridView into footer text boxes, then rewrites each box through a format
' string built from a decimal-places setting. Other handlers let the title label drag the form,
' send the current line or net amount to a serial-port device when the search box gets focus, and
' show the stock balance of the current item. LoadTransactionSingleData and LoadTransactions query
' by voucher number, branch and voucher name, using the connection string from MdiMainFrm with
' Persist Security Info appended.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.IO.Compression
Imports ZXing
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Text
Imports Microsoft.VisualBasic.Logging
Imports System.Data.OleDb

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each footer value comes from its own loop over every grid row, adding one column by index,
    ''' so reordering grid columns changes which totals appear. The sums are written as raw numbers
    ''' first, and the second half of the method reformats the text of each box. Only the net-amount
    ''' loop skips the new-row placeholder.
    ''' </summary>
    Public Function CalculateTotals() As String

        Dim total As Decimal = 0D

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            ' Column 45 sums into TotalBillAmt, which is reformatted with the common decimal
            ' setting further down.
            total += TransactionsTBLDataGridView.Rows(i).Cells(45).Value
        Next

        TotalBillAmt.Text = total

        '' footer named sgst

        Dim total1 As String = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            total1 += TransactionsTBLDataGridView.Rows(i).Cells(38).Value
        Next

        SGSTTotal.Text = total1

        '' cgsttotal

        Dim total2 As String = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            total2 += TransactionsTBLDataGridView.Rows(i).Cells(40).Value
        Next

        CGSTTotal.Text = total2

        '' itgst total

        Dim total3 As String = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            total3 += TransactionsTBLDataGridView.Rows(i).Cells(42).Value
        Next

        IGSTTotal.Text = total3

        '' itgst total

        '' cess total

        Dim total4 As String = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            total4 += TransactionsTBLDataGridView.Rows(i).Cells(44).Value
        Next

        CessTotal.Text = total4

        '' cess total

        '' totaltaxamt

        Dim totaltax As Decimal = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

            totaltax += TransactionsTBLDataGridView.Rows(i).Cells(48).Value
        Next

        TotalTaxTxt.Text = totaltax

        '' totaltaxamt

        '' taxable total

        Dim total5 As Decimal = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

            total5 += TransactionsTBLDataGridView.Rows(i).Cells(46).Value

        Next

        ' Column 46 is summed into PurBillDiscountTextBox, which the comment above calls the
        ' taxable total; it is reformatted below with the common setting.
        PurBillDiscountTextBox.Text = total5

        '' Net Amount

        Dim billAmountNet1 As Decimal = 0.0

        ' Each net value is rounded to three places, with midpoints away from zero, before it is
        ' added, so 1.0005 and 2.0005 give 1.001 + 2.001 = 3.002 rather than a rounded 3.001. The
        ' new row is skipped so its empty cell is never converted.
        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            If TransactionsTBLDataGridView.Rows(i).IsNewRow Then Continue For

            Dim cellValue1 As Decimal = CType(TransactionsTBLDataGridView.Rows(i).Cells(49).Value, Decimal)

            Dim roundedValue1 As Decimal = Math.Round(cellValue1, 3, MidpointRounding.AwayFromZero)

            billAmountNet1 += roundedValue1
        Next

        ' F3 keeps three decimals here; the common decimal setting is applied to this text again
        ' further down.
        BillAmountNet.Text = billAmountNet1.ToString("F3")

        '' Net Amount

        '' total qty

        Dim totalbillqty As String = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            totalbillqty += TransactionsTBLDataGridView.Rows(i).Cells(28).Value
        Next

        ' Column 28 holds the quantity summed for the label, which carries a "Total Qty : " prefix
        ' and so is not reformatted later.
        TotalQtyLBL.Text = "Total Qty : " & totalbillqty

        '' total qty

        Dim otherCurrencyNetAmt1 As String = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            otherCurrencyNetAmt1 += TransactionsTBLDataGridView.Rows(i).Cells(95).Value
        Next

        OtherCurrencyNetAmt.Text = otherCurrencyNetAmt1

        '' other Curreny - decimal places

        Dim decimalplaces As String = "{0:" & CurrDecimalPlaceTextBox.Text & "}"   '' variable

        ' The setting text becomes the format specifier; for example a setting of N2 turns 1234.5
        ' into "1,234.50", and the Replace below leaves "1234.50" so the box can be parsed back to
        ' a number.
        OtherCurrencyNetAmt.Text = String.Format(decimalplaces, CDbl(OtherCurrencyNetAmt.Text))

        OtherCurrencyNetAmt.Text = OtherCurrencyNetAmt.Text.Replace(",", String.Empty)

        '' other Curreny - decimal places

        '' Taxable Amount

        Dim otherCurrencyNetAmt2 As String = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            otherCurrencyNetAmt2 += TransactionsTBLDataGridView.Rows(i).Cells(47).Value
        Next

        ' Column 47 is summed into TaxableTotalTXT and formatted right away with the common
        ' setting.
        TaxableTotalTXT.Text = otherCurrencyNetAmt2

        '' Taxable Amount - decimal places

        Dim decimalplaces1 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"   '' variable

        TaxableTotalTXT.Text = String.Format(decimalplaces1, CDbl(TaxableTotalTXT.Text))

        TaxableTotalTXT.Text = TaxableTotalTXT.Text.Replace(",", String.Empty)

        '' Taxable Amount - decimal places

        '' Non Taxable Amount

        Dim otherAmount As String = 0

        For i As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
            otherAmount += TransactionsTBLDataGridView.Rows(i).Cells(107).Value
        Next

        ' Column 107 is summed into NonTaxableTxt, formatted the same way as the taxable total.
        NonTaxableTxt.Text = otherAmount

        '' Non Taxable Amount - decimal places

        Dim decimalplaces2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"   '' variable

        NonTaxableTxt.Text = String.Format(decimalplaces2, CDbl(NonTaxableTxt.Text))

        NonTaxableTxt.Text = NonTaxableTxt.Text.Replace(",", String.Empty)

        '' Non Taxable Amount - decimal places

        '' common decimal places

        Dim commondecimalplaces As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"   '' variable



        '' common decimal places

        '' BillAmountNet BillAmountNet Net Amount Decimal Place


        Dim commondecimalplaces4 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"   '' variable


        ' The net amount text, already three decimals from F3, is parsed with CDec and reformatted
        ' with the common setting, so the displayed precision ends up as that setting rather than
        ' three places.
        BillAmountNet.Text = String.Format(commondecimalplaces4, CDec(BillAmountNet.Text))

        BillAmountNet.Text = BillAmountNet.Text.Replace(",", "") '' BillAmountNet BillAmountNet Net Amount Decimal Place

        '' PurBillDiscountTextBox.Text  Taxable Amount Decimal Place

        PurBillDiscountTextBox.Text = String.Format(commondecimalplaces, CDbl(PurBillDiscountTextBox.Text))

        PurBillDiscountTextBox.Text = PurBillDiscountTextBox.Text.Replace(",", String.Empty)

        '' PurBillDiscountTextBox.Text  Taxable Amount Decimal Place

        '' TotalTaxTxt.Text Tax Total Around TotalTaxTxt.Text

        TotalTaxTxt.Text = String.Format(commondecimalplaces, CDbl(TotalTaxTxt.Text))

        TotalTaxTxt.Text = TotalTaxTxt.Text.Replace(",", String.Empty)

        '' TotalTaxTxt.Text Tax Total Around TotalTaxTxt.Text

        '' TotalBillAmt.Text Qty Price Total Round Amount Total

        TotalBillAmt.Text = String.Format(commondecimalplaces, CDbl(TotalBillAmt.Text))

        TotalBillAmt.Text = TotalBillAmt.Text.Replace(",", String.Empty)

        '' TotalBillAmt.Text Qty Price Total Round Amount Total

        '' SGSTTotal.Text

        SGSTTotal.Text = String.Format(commondecimalplaces, CDbl(SGSTTotal.Text))

        SGSTTotal.Text = SGSTTotal.Text.Replace(",", String.Empty)

        '' SGSTTotal.Text

        '' CGSTTotal.Text

        CGSTTotal.Text = String.Format(commondecimalplaces, CDbl(CGSTTotal.Text))

        CGSTTotal.Text = CGSTTotal.Text.Replace(",", String.Empty)

        '' CGSTTotal.Text

        '' IGSTTotal.Text

        IGSTTotal.Text = String.Format(commondecimalplaces, CDbl(IGSTTotal.Text))

        IGSTTotal.Text = IGSTTotal.Text.Replace(",", String.Empty) '' IGSTTotal.Text

        '' CessTotal.Text

        CessTotal.Text = String.Format(commondecimalplaces, CDbl(CessTotal.Text))

        CessTotal.Text = CessTotal.Text.Replace(",", String.Empty) '' CessTotal.Text

        '' ExtraAcAmt.Text
        If ExtraAcAmt.Text <> "" Then
            ExtraAcAmt.Text = String.Format(commondecimalplaces, CDbl(ExtraAcAmt.Text))

            ExtraAcAmt.Text = ExtraAcAmt.Text.Replace(",", String.Empty) '' ExtraAcAmt.Text
        End If
        If NetAmtMinExtraAc.Text <> "" Then
            '' NetAmtMinExtraAc.Text

            NetAmtMinExtraAc.Text = String.Format(commondecimalplaces, CDbl(NetAmtMinExtraAc.Text))

            NetAmtMinExtraAc.Text = NetAmtMinExtraAc.Text.Replace(",", String.Empty) '' NetAmtMinExtraAc.Text

        End If
        '' OtherCurrencyNetAmt.Text

        If OtherCurrencyNetAmt.Text <> "" Then

            ' The other-currency box is formatted again with the same currency setting, this time
            ' only when it has text.
            Dim decimallplaces2 As String = "{0:" & CurrDecimalPlaceTextBox.Text & "}"   '' variable

            OtherCurrencyNetAmt.Text = String.Format(decimallplaces2, CDbl(OtherCurrencyNetAmt.Text))

            OtherCurrencyNetAmt.Text = OtherCurrencyNetAmt.Text.Replace(",", String.Empty) '' OtherCurrencyNetAmt.Text

        End If

    End Function

    ''' <summary>
    ''' While drag is set, the form follows the cursor minus the offset saved on mouse down; with
    ''' mousex 30 and the cursor at X 200, Left becomes 170.
    ''' </summary>
    Private Sub TittleHead_MouseMove(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Saves the cursor's offset from the form's top-left corner so the form does not jump to the
    ''' cursor when dragging starts; drag, mousex and mousey are shared by the three title handlers.
    ''' </summary>
    Private Sub TittleHead_MouseDown(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Ends the drag and repaints the form once at its new position.
    ''' </summary>
    Private Sub TittleHead_MouseUp(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub ReferMain_TextChanged(sender As Object, e As EventArgs) Handles ReferMain.TextChanged
    End Sub

    ''' <summary>
    ''' Highlights the search controls and, when the grid has rows, writes to the serial port set by
    ''' PortCombo, BndrateCombo and DataBitsCombo. LineCombo decides the output: "Two Lines" sends
    ''' the current row's details, "One Line" sends the net amount. The two blocks test different
    ''' texts, so at most one runs.
    ''' </summary>
    Private Sub SearchText2_GotFocus(sender As Object, e As EventArgs) Handles SearchText2.GotFocus
        SearchText2.BackColor = Color.Khaki
        ItemSearchModeComboBox.BackColor = Color.Khaki
        Button29.BackColor = Color.Khaki
        Button29.FlatAppearance.MouseOverBackColor = Color.Khaki
        Button29.FlatAppearance.MouseDownBackColor = Color.Khaki
        QtyDisplay.Text = "<  Click"

        If (Me.TransactionsTBLDataGridView.RowCount <> "0") Then
            If (LineCombo.Text = "Two Lines") Then
                ' A failure while building or opening the port jumps to skip1, which skips all
                ' output for two-line mode.
                On Error GoTo skip1

                Dim myport As IO.Ports.SerialPort
                myport = New IO.Ports.SerialPort(PortCombo.Text, CInt(BndrateCombo.Text), IO.Ports.Parity.None, CInt(DataBitsCombo.Text), IO.Ports.StopBits.One)
                myport.Open()
                On Error GoTo IH
                ' After the port opens, errors go to IH, so the port is closed whether or not the
                ' writes succeed. Chr(12) is the form-feed character and is sent before any text.
                myport.Write(Convert.ToString(Chr(12)))


                ' If reading or writing the first line fails, control goes to skip and the second
                ' line is still attempted.
                On Error GoTo skip
                Dim str1 As String = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
                Dim len1 As String = Len(str1)
                ' Text shorter than 19 characters is sent whole; longer text is cut to its first
                ' 19 characters.
                If Val(len1) < 19 Then
                    Dim xname As String
                    xname = str1.Substring(0, Val(len1))
                    myport.WriteLine(xname)
                Else
                    Dim xname As String
                    xname = str1.Substring(0, 19)
                    myport.WriteLine(xname)
                End If

skip:
                ' On Error GoTo -1 clears the error raised before skip, so the new IH handler can
                ' take effect for the rest of the block.
                On Error GoTo -1
                On Error GoTo IH
                Dim rate As String = TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
                Dim Qty As String = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
                Dim unit As String = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value
                ' Only the value from column 31 is passed through the common decimal format; the
                ' column 28 value and the unit from column 27 are sent as stored.
                Dim format As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                Qty = String.Format(format, CDbl(Qty))
                Qty = Qty.Replace(",", String.Empty)
                ' With 50 in column 28, 2 in column 31 under an N2 setting, and KG in column 27,
                ' the line reads "50 X 2.00 %KG", 13 characters, so it is sent uncut after a
                ' carriage return.
                Dim total As String = rate & " X " & Qty & " %" & unit
                Dim str2 As String = total
                Dim len2 As String = Len(str2)
                If Val(len2) < 19 Then
                    Dim xname As String
                    xname = str2.Substring(0, Val(len2))
                    myport.WriteLine(vbCr & xname)
                Else
                    Dim xname As String
                    xname = str2.Substring(0, 19)
                    myport.WriteLine(vbCr & xname)
                End If

' The normal path falls through into IH, so the port is closed, disposed and released after a
' successful write as well as after a failure.
IH:
                myport.Close()
                myport.Dispose()
                myport = Nothing

skip1:

            End If
            If (LineCombo.Text = "One Line") Then
                ' In one-line mode, a failure before the port opens jumps to skip2. Later
                ' failures reach IH2, so the opened port is closed.
                On Error GoTo skip2
                Dim myport As IO.Ports.SerialPort
                myport = New IO.Ports.SerialPort(PortCombo.Text, CInt(BndrateCombo.Text), IO.Ports.Parity.None, CInt(DataBitsCombo.Text), IO.Ports.StopBits.One)
                myport.Open()
                On Error GoTo IH2

                myport.Write(Convert.ToString(Chr(12)))

                ' The net amount is taken from BillAmountNet as displayed, so it reflects the last
                ' CalculateTotals run.
                Dim Total As String = BillAmountNet.Text

                Dim Taillen As String = Len(Total)


                ' Amounts shorter than eight characters are sent whole; "12345.678" has nine and
                ' goes out as "12345.67".
                If Val(Taillen) < 8 Then 'Singel line print

                    Dim plu As String
                    plu = Total.Substring(0, Val(Taillen))
                    myport.WriteLine(plu)

                Else

                    Dim plu As String
                    plu = Total.Substring(0, 8)
                    myport.WriteLine(plu)
                End If


' Reached after the write or after any error once the port is open, so the port is always closed
' in this branch.
IH2:
                myport.Close()
                myport.Dispose()
                myport = Nothing


skip2:

            End If

        End If
    End Sub

    ''' <summary>
    ''' Restores the white background that the focus handler replaced with khaki.
    ''' </summary>
    Private Sub SearchText2_LostFocus(sender As Object, e As EventArgs) Handles SearchText2.LostFocus
        SearchText2.BackColor = Color.White
        ItemSearchModeComboBox.BackColor = Color.White
        Button29.BackColor = Color.White
        Button29.FlatAppearance.MouseOverBackColor = Color.White
        Button29.FlatAppearance.MouseDownBackColor = Color.White
    End Sub

    ''' <summary>
    ''' Shows the stock balance of the current row's item in QtyDisplay, as total quantity in minus
    ''' total quantity out. It runs only when column 17 holds a non-blank item code. The branch
    ''' comes from MdiMainFrm, the batch from column 24 and the stock location from column 76.
    ''' </summary>
    Private Sub ViewStkBtn_Click(sender As Object, e As EventArgs) Handles ViewStkBtn.Click
        If TransactionsTBLDataGridView.CurrentRow IsNot Nothing AndAlso
           TransactionsTBLDataGridView.CurrentRow.Cells(17).Value IsNot Nothing AndAlso
           Not IsDBNull(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value) AndAlso
           Not String.IsNullOrWhiteSpace(TransactionsTBLDataGridView.CurrentRow.Cells(17).Value.ToString()) Then

            Dim itemcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value.ToString()
            Dim batchcode As String = TransactionsTBLDataGridView.CurrentRow.Cells(24).Value.ToString()
            Dim curbranch As String = MdiMainFrm.branchlbl.Text
            Dim CurStklocation As String = TransactionsTBLDataGridView.CurrentRow.Cells(76).Value

            Dim totIN As Decimal = 0
            Dim totOUT As Decimal = 0

            ' With no batch code, the sums cover every batch of the item at that branch and
            ' location; otherwise both sums are limited to the one batch.
            If batchcode = "" Then

                Using connIN As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Using cmdIN As New SqlCommand("
         SELECT SUM(MQtyIN) 
         FROM TransactionsTBL 
         WHERE MBranch = @Branch 
           AND MItemCode = @ItemCode 
           AND MStkLocation = @StkLocation", connIN)

                        cmdIN.Parameters.AddWithValue("@Branch", curbranch)
                        cmdIN.Parameters.AddWithValue("@ItemCode", itemcode)
                        cmdIN.Parameters.AddWithValue("@StkLocation", CurStklocation)

                        connIN.Open()

                        ' SUM returns NULL when no rows match, which arrives as DBNull, so the
                        ' total stays 0 instead of failing in Convert.ToDecimal.
                        Dim resultIN = cmdIN.ExecuteScalar()
                        If resultIN IsNot DBNull.Value Then
                            totIN = Convert.ToDecimal(resultIN)
                        End If
                    End Using
                End Using

                Using connOUT As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Using cmdOUT As New SqlCommand("
         SELECT SUM(MQtyOUT) 
         FROM TransactionsTBL 
         WHERE MBranch = @Branch 
           AND MItemCode = @ItemCode 
           AND MStkLocation = @StkLocation", connOUT)

                        cmdOUT.Parameters.AddWithValue("@Branch", curbranch)
                        cmdOUT.Parameters.AddWithValue("@ItemCode", itemcode)
                        cmdOUT.Parameters.AddWithValue("@StkLocation", CurStklocation)
                        connOUT.Open()

                        Dim resultOUT = cmdOUT.ExecuteScalar()
                        If resultOUT IsNot DBNull.Value Then
                            totOUT = Convert.ToDecimal(resultOUT)
                        End If
                    End Using
                End Using

            Else
                Using connIN As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Using cmdIN As New SqlCommand("
         SELECT SUM(MQtyIN) 
         FROM TransactionsTBL 
         WHERE MBranch = @Branch 
           AND MItemCode = @ItemCode 
           AND MStkLocation = @StkLocation 
           AND MBatchCode = @BatchCode", connIN)

                        cmdIN.Parameters.AddWithValue("@Branch", curbranch)
                        cmdIN.Parameters.AddWithValue("@ItemCode", itemcode)
                        cmdIN.Parameters.AddWithValue("@StkLocation", CurStklocation)
                        cmdIN.Parameters.AddWithValue("@BatchCode", batchcode)

                        connIN.Open()

                        Dim resultIN = cmdIN.ExecuteScalar()
                        If resultIN IsNot DBNull.Value Then
                            totIN = Convert.ToDecimal(resultIN)
                        End If
                    End Using
                End Using

                Using connOUT As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Using cmdOUT As New SqlCommand("
         SELECT SUM(MQtyOUT) 
         FROM TransactionsTBL 
         WHERE MBranch = @Branch 
           AND MItemCode = @ItemCode 
           AND MStkLocation = @StkLocation 
           AND MBatchCode = @BatchCode", connOUT)

                        cmdOUT.Parameters.AddWithValue("@Branch", curbranch)
                        cmdOUT.Parameters.AddWithValue("@ItemCode", itemcode)
                        cmdOUT.Parameters.AddWithValue("@StkLocation", CurStklocation)
                        cmdOUT.Parameters.AddWithValue("@BatchCode", batchcode)

                        connOUT.Open()

                        Dim resultOUT = cmdOUT.ExecuteScalar()
                        If resultOUT IsNot DBNull.Value Then
                            totOUT = Convert.ToDecimal(resultOUT)
                        End If
                    End Using
                End Using

            End If
            ' For example, 120 in and 45 out display 75.
            Dim totBal As Decimal = totIN - totOUT
            QtyDisplay.Text = totBal
            ' For rows marked "Conversion Enabled", the unit conversion rows for the barcode in
            ' column 18 are loaded before the balance is divided.
            If TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Enabled" Then
                ' Depending on HeavyItemListTxt, the conversion rows are either fetched from the
                ' database through the table adapter or picked from rows already loaded, using a
                ' binding source filter. Single quotes in the barcode are doubled so the filter
                ' expression stays valid.
                If HeavyItemListTxt.Text = "Manage Heavy Item List" Then
                    Me.UnitConvertionHeadTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
                    Me.UnitConvertionHeadTableAdapter.FillByConvBarcode(Me.DordaFenDBDataSet.UnitConvertionHead, TransactionsTBLDataGridView.CurrentRow.Cells(18).Value)
                Else
                    UnitConvertionHeadBindingSource.Filter = "ConvBarcode = '" & Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(18).Value).Replace("'", "''") & "'"
                End If

                ' The balance is divided by the number in ConvtedUnitTextBox, read after the fill
                ' or filter; 75 with a value of 12 shows 6.25.
                QtyDisplay.Text = Val(QtyDisplay.Text) / Val(ConvtedUnitTextBox.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the voucher header matching the voucher number in VcNoTxt, the current branch and the
    ''' voucher name shown in TittleHead. It returns True only when the header rows are bound to the
    ''' grid. On a False result or any exception, VcNoTxt goes back to the last voucher number that
    ''' loaded successfully.
    ''' </summary>
    Private Function LoadTransactionSingleData() As Boolean
        Try
            Dim transactionSingleDT As New DataTable

            Using connT As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                Dim queryT As String = "SELECT * FROM TransactionSingleTBL " &
                                      "WHERE MSInvNo = @MSInvNo AND MSBranch = @MSBranch AND MSVoucherName = @MSVoucherName"

                Using cmdT As New SqlCommand(queryT, connT)
                    cmdT.Parameters.Add("@MSInvNo", SqlDbType.NVarChar).Value = Me.VcNoTxt.Text.Trim()
                    cmdT.Parameters.Add("@MSBranch", SqlDbType.NVarChar).Value = MdiMainFrm.branchlbl.Text.Trim()
                    cmdT.Parameters.Add("@MSVoucherName", SqlDbType.NVarChar).Value = Me.TittleHead.Text.Trim()

                    Using adapterT As New SqlDataAdapter(cmdT)
                        adapterT.Fill(transactionSingleDT)
                    End Using
                End Using
            End Using

            Dim statusOK As Boolean

            ' No header row means the voucher does not exist, and UpdateVoucherClose decides the
            ' result; otherwise only the first matching row is passed to UpdateVoucherOpen.
            If transactionSingleDT.Rows.Count = 0 Then
                statusOK = UpdateVoucherClose()
            Else
                statusOK = UpdateVoucherOpen(transactionSingleDT.Rows(0))
            End If
            If statusOK = False Then
                ' viewedVoucherNumber stays Nothing until a first load succeeds, so before that
                ' the typed number is left as it is.
                If viewedVoucherNumber IsNot Nothing Then
                    VcNoTxt.Text = viewedVoucherNumber
                End If
                Return False
            End If

            ' The grid is bound and the number recorded only after the status check passes, so a
            ' rejected voucher leaves the previously shown header in place.
            Me.TransactionSingleTBLDataGridView.DataSource = transactionSingleDT

            viewedVoucherNumber = Me.VcNoTxt.Text

            Return True

        Catch ex As Exception
            ' Catches any failure, including connection and query errors, restores the last good
            ' number, reports the message and returns False.
            If viewedVoucherNumber IsNot Nothing Then
                VcNoTxt.Text = viewedVoucherNumber
            End If
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the line rows of the voucher in VcNoTxt into DataGridView1. The query depends on the
    ''' invoice type in column 1 of the current voucher-setting row. On any error, including no
    ''' current setting row, only a message box is shown and the grid keeps its previous data.
    ''' </summary>
    Private Sub LoadTransactions()
        Try
            Dim trDT As New DataTable

            Dim voucherInvoiceType As String = Me.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value.ToString.Trim

            Using trCon As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")

                Dim querystr As String = ""

                ' Location transfers are also filtered by the stock location chosen in
                ' StkLocCombo. Stock transfers require both MTransactionBranch and MBranch to
                ' equal the current branch. All other types match on voucher number, branch and
                ' voucher name only.
                If voucherInvoiceType = "Location Transfer" Then
                    querystr = "SELECT * FROM TransactionsTBL WHERE MInvNo=@MInvNo AND MBranch=@MBranch AND MVoucherName=@MVoucherName" _
                             & " AND MStkLocation=@MStkLocation"
                ElseIf voucherInvoiceType = "Stock Transfer" Then
                    querystr = "SELECT * FROM TransactionsTBL WHERE MInvNo=@MInvNo AND MTransactionBranch=@MTransactionBranch AND MBranch=@MBranch AND MVoucherName=@MVoucherName"
                Else
                    querystr = "SELECT * FROM TransactionsTBL WHERE MInvNo=@MInvNo AND MBranch=@MBranch AND MVoucherName=@MVoucherName"
                End If

                Using trCmd As New SqlCommand(querystr, trCon)
                    trCmd.Parameters.Add("@MInvNo", SqlDbType.NVarChar).Value = Me.VcNoTxt.Text.Trim
                    trCmd.Parameters.Add("@MBranch", SqlDbType.NVarChar).Value = MdiMainFrm.branchlbl.Text.Trim
                    trCmd.Parameters.Add("@MVoucherName", SqlDbType.NVarChar).Value = Me.TittleHead.Text.Trim

                    ' Only the parameter used by the chosen query text is added, so the two
                    ' branches here must match the query choice above.
                    If voucherInvoiceType = "Location Transfer" Then
                        trCmd.Parameters.Add("@MStkLocation", SqlDbType.NVarChar).Value = Me.StkLocCombo.Text.Trim
                    ElseIf voucherInvoiceType = "Stock Transfer" Then
                        trCmd.Parameters.Add("@MTransactionBranch", SqlDbType.NVarChar).Value = MdiMainFrm.branchlbl.Text.Trim
                    End If

                    Using trAdp As New SqlDataAdapter(trCmd)
                        trAdp.Fill(trDT)
                    End Using
                End Using
            End Using

            Me.DataGridView1.DataSource = trDT
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
