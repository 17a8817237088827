' Adds the scanned or typed item to the sale once the shift, tender, employee and price-list
' prompts are satisfied, and spreads a whole-bill discount amount over every row of the
' transaction grid. AddBtn_Click works out a quantity, reading a weight out of a weighing-scale
' barcode when that mode is on. It stores that quantity in WeightOrQty and then calls
' AddItemsToList. DiscountAmtCon_TextChanged turns the typed amount into a percentage of
' TotalBillAmt, rewrites the discount, tax and total columns of each grid row from it, and then
' calls CalculateTotals. Both handlers read their switches from text on MdiMainFrm.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Quantity for the next item added: the decimal weight from a scale barcode, otherwise 1.
    ''' AddBtn_Click assigns it on every path that reaches AddItemsToList, just before the call.
    ''' </summary>
    Dim WeightOrQty As Decimal

#Region "Adding To Cart"

    ''' <summary>
    ''' Each guard below either opens a prompt form or returns, so a click adds nothing until every
    ''' prompt is answered. The order matters: the shift prompt wins over the tender prompt, and
    ''' both win over the employee and price-list checks.
    ''' </summary>
    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click

        ' The Visible test keeps repeated clicks from reopening the shift form while it is
        ' showing. Clearing the search text means a later click stops at the empty-search check
        ' until something is scanned again.
        If MdiMainFrm.CompolsoryShiftTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ShiftFrm.Visible = False Then
            SearchText2.Text = ""
            ShiftFrm.Show()
            ShiftFrm.TopMost = True
            Exit Sub
        End If


        ' Same pattern as the shift check, but it opens ZReportPOS and leaves the search text in
        ' place.
        If MdiMainFrm.CompolsoryTenderTxt.Text = "Allow" And MdiMainFrm.ShiftTXT.Text = "" And ZReportPOS.Visible = False Then

            ZReportPOS.Show()
            ZReportPOS.TopMost = True
            Exit Sub

        End If

        ' Column 106 of the current settings row switches on employee selection; the voucher
        ' defaults of a new branch leave it NULL, which reads as off. "Employee" is the box's text
        ' while no employee is chosen.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(106).Value & "" = "Yes" And EmployeeTxt.Text = "Employee" Then
            EmployeeSelection.ChoseLBL.Text = "Main"
            EmployeeSelection.Panel1.Visible = True
            EmployeeSelection.Show()
            EmployeeSelection.TopMost = True
            Exit Sub

        End If

        ' A price list must be chosen before anything is added, while an empty search box ends the
        ' click silently with no message.
        If PricelistCombo.Text = "" Then
            MsgBox("Please Select A Price List")
            Exit Sub
        End If

        If SearchText2.Text = "" Then
            Exit Sub
        End If

        Dim TxtLen2 As String = CStr(SearchText2.TextLength)

        ' Scale barcodes are parsed only in Barcode Scan mode and only for scans longer than 10
        ' characters. Anything else is added as typed with a quantity of 1.
        If MdiMainFrm.WeighingScaleStatusComboBox.Text = "Enable" And ItemSearchModeComboBox.Text = "Barcode Scan" And TxtLen2 > 10 Then

            Dim Identifier As String = MdiMainFrm.WScaleWeightIdendificationTextBox.Text.Trim()
            ' The barcode layout comes from the scale settings on MdiMainFrm, and Val turns an
            ' empty or non-numeric box into 0.
            Dim PLU_Len As Integer = Val(MdiMainFrm.WScaleBarcodeDigitsTextBox.Text)
            Dim Wt_Len As Integer = Val(MdiMainFrm.WScaleWeightDigitsTextBox.Text)
            Dim Divide_By As Decimal = Val(MdiMainFrm.WScaleWeightFractionTextBox.Text)

            Dim Txt As String = SearchText2.Text.Trim()
            ' Splitting happens before the identifier is compared. Mid returns what the scan
            ' holds, so a scan shorter than identifier + PLU + weight characters splits short
            ' and is added as an ordinary barcode below.
            Dim I1 As String = Mid(Txt, 1, Identifier.Length)
            ' Example with identifier "21", 5 PLU digits, 5 weight digits and a fraction of 1000:
            ' the scan 2112345012500 gives I2 = 12345012500, pVal = 12345 and Wt = 01250.
            Dim I2 As String = Mid(Txt, Identifier.Length + 1)
            Dim pVal As String = Mid(I2, 1, PLU_Len)
            Dim Wt As String = Mid(I2, PLU_Len + 1, Wt_Len)

            ' Both the prefix and the full length must match. With the example above the quantity
            ' becomes 1250 / 1000 = 1.25. The weight part must parse as a decimal and the fraction
            ' setting must be non-zero, otherwise Decimal.Parse or the division throws.
            If I1 = Identifier And Txt.Length >= Identifier.Length + PLU_Len + Wt_Len Then

                WeightOrQty = Decimal.Parse(Wt) / Divide_By
                ItemSearchModeComboBox.Text = "Barcode Scan"
                ' The search box is overwritten with the PLU digits alone, so AddItemsToList finds
                ' only those in SearchText2 rather than the whole scan.
                SearchText2.Text = pVal

                Call AddItemsToList()
            Else
                ' On a prefix mismatch or a short scan, the whole text stays in the search box and
                ' the quantity is 1.
                WeightOrQty = 1
                Call AddItemsToList()
            End If

        Else
            WeightOrQty = 1
            Call AddItemsToList()

        End If

    End Sub

#End Region
    ''' <summary>
    ''' Turns a bill-level discount amount into one percentage applied to every line. The Focused
    ''' test limits the work to edits made in the box itself, since TextChanged also fires when code
    ''' sets the text. Example: 50 typed against a TotalBillAmt of 500 gives 10 percent.
    ''' </summary>
    Private Sub DiscountAmtCon_TextChanged(sender As Object, e As EventArgs) Handles DiscountAmtCon.TextChanged

        If Val(DiscountAmtCon.Text) <> 0 And DiscountAmtCon.Focused = True Then

            Dim Per As Double = (Val(DiscountAmtCon.Text) / Val(TotalBillAmt.Text)) * 100

            Dim x As Integer = 0

            For x = 0 To TransactionsTBLDataGridView.RowCount - 1

                ' Every row gets the same percentage in column 32. Column 33 then follows as
                ' column 31 times that percentage over 100.
                TransactionsTBLDataGridView.Rows(x).Cells(32).Value = Val(Per)

                If TransactionsTBLDataGridView.Rows(x).Cells(32).Value <> "0" Then
                    TransactionsTBLDataGridView.Rows(x).Cells(33).Value = (TransactionsTBLDataGridView.Rows(x).Cells(31).Value * TransactionsTBLDataGridView.Rows(x).Cells(32).Value) / 100
                End If

                ' Column 34 is the amount tax is charged on. Under VAT, a row whose column 27 rate
                ' is "0" gets 0. Otherwise, and always under GST, it is column 31 less the
                ' discount in column 33.
                If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                    If TransactionsTBLDataGridView.Rows(x).Cells(27).Value = "0" Then
                        TransactionsTBLDataGridView.Rows(x).Cells(34).Value = "0"
                    Else
                        TransactionsTBLDataGridView.Rows(x).Cells(34).Value = TransactionsTBLDataGridView.Rows(x).Cells(31).Value - TransactionsTBLDataGridView.Rows(x).Cells(33).Value
                    End If
                End If

                If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                    TransactionsTBLDataGridView.Rows(x).Cells(34).Value = TransactionsTBLDataGridView.Rows(x).Cells(31).Value - TransactionsTBLDataGridView.Rows(x).Cells(33).Value
                End If

                ' Worked row with column 31 = 100, column 28 = 2, column 27 = 5 and 10 percent:
                ' column 33 = 10, column 34 = 90, column 35 = 4.5 and column 36 = 94.5.
                TransactionsTBLDataGridView.Rows(x).Cells(35).Value = (TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(27).Value) / 100

                TransactionsTBLDataGridView.Rows(x).Cells(36).Value = (TransactionsTBLDataGridView.Rows(x).Cells(31).Value - TransactionsTBLDataGridView.Rows(x).Cells(33).Value) + TransactionsTBLDataGridView.Rows(x).Cells(35).Value

                ' Columns 38, 40, 42 and 44 each apply the rate in the column just before them to
                ' column 34 times column 28.
                TransactionsTBLDataGridView.Rows(x).Cells(38).Value = ((TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value) * TransactionsTBLDataGridView.Rows(x).Cells(37).Value) / 100

                TransactionsTBLDataGridView.Rows(x).Cells(40).Value = ((TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value) * TransactionsTBLDataGridView.Rows(x).Cells(39).Value) / 100

                TransactionsTBLDataGridView.Rows(x).Cells(42).Value = ((TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value) * TransactionsTBLDataGridView.Rows(x).Cells(41).Value) / 100

                TransactionsTBLDataGridView.Rows(x).Cells(44).Value = ((TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value) * TransactionsTBLDataGridView.Rows(x).Cells(43).Value) / 100

                ' Columns 45 to 48 scale columns 31, 33, 34 and 35 by column 28. In the example
                ' they are 200, 20, 180 and 9, and column 49 = 200 − 20 + 9 = 189.
                TransactionsTBLDataGridView.Rows(x).Cells(45).Value = (TransactionsTBLDataGridView.Rows(x).Cells(31).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)

                TransactionsTBLDataGridView.Rows(x).Cells(46).Value = TransactionsTBLDataGridView.Rows(x).Cells(33).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value

                TransactionsTBLDataGridView.Rows(x).Cells(47).Value = (TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)
                TransactionsTBLDataGridView.Rows(x).Cells(47).Value = (TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)

                TransactionsTBLDataGridView.Rows(x).Cells(48).Value = (TransactionsTBLDataGridView.Rows(x).Cells(35).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)

                TransactionsTBLDataGridView.Rows(x).Cells(49).Value = (TransactionsTBLDataGridView.Rows(x).Cells(45).Value - TransactionsTBLDataGridView.Rows(x).Cells(46).Value) + TransactionsTBLDataGridView.Rows(x).Cells(48).Value

                ' Column 54 takes both column 50 and the discount off column 31, and column 55
                ' scales that by column 28.
                TransactionsTBLDataGridView.Rows(x).Cells(54).Value = TransactionsTBLDataGridView.Rows(x).Cells(31).Value - TransactionsTBLDataGridView.Rows(x).Cells(50).Value - TransactionsTBLDataGridView.Rows(x).Cells(33).Value
                TransactionsTBLDataGridView.Rows(x).Cells(55).Value = (TransactionsTBLDataGridView.Rows(x).Cells(54).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)

                ' Column 107 carries the line total from column 49 only when the taxed amount in
                ' column 47 is zero, as for a VAT row at rate "0". In the example it is 0.
                If TransactionsTBLDataGridView.Rows(x).Cells(47).Value = 0 Then
                    TransactionsTBLDataGridView.Rows(x).Cells(107).Value = TransactionsTBLDataGridView.Rows(x).Cells(49).Value
                Else
                    TransactionsTBLDataGridView.Rows(x).Cells(107).Value = 0
                End If

            Next

            ' CalculateTotals runs once, after every row has been rewritten.
            Call CalculateTotals()


        End If

        ' A zero or cleared amount while the box has focus resets columns 32 and 33 to 0 and
        ' reruns the same row formulas, so each row returns to its undiscounted figures.
        If Val(DiscountAmtCon.Text) = 0 And DiscountAmtCon.Focused = True Then

            Dim Per As Double = 0

            Dim x As Integer = 0

            For x = 0 To TransactionsTBLDataGridView.RowCount - 1

                TransactionsTBLDataGridView.Rows(x).Cells(32).Value = Val(Per)
                TransactionsTBLDataGridView.Rows(x).Cells(33).Value = Val(Per)

                ' With column 32 at 0 this step does not run, so column 33 keeps the 0 set above.
                If TransactionsTBLDataGridView.Rows(x).Cells(32).Value <> "0" Then
                    TransactionsTBLDataGridView.Rows(x).Cells(33).Value = (TransactionsTBLDataGridView.Rows(x).Cells(31).Value * TransactionsTBLDataGridView.Rows(x).Cells(32).Value) / 100
                End If

                If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then
                    If TransactionsTBLDataGridView.Rows(x).Cells(27).Value = "0" Then
                        TransactionsTBLDataGridView.Rows(x).Cells(34).Value = "0"
                    Else
                        TransactionsTBLDataGridView.Rows(x).Cells(34).Value = TransactionsTBLDataGridView.Rows(x).Cells(31).Value - TransactionsTBLDataGridView.Rows(x).Cells(33).Value
                    End If
                End If

                If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                    TransactionsTBLDataGridView.Rows(x).Cells(34).Value = TransactionsTBLDataGridView.Rows(x).Cells(31).Value - TransactionsTBLDataGridView.Rows(x).Cells(33).Value
                End If

                ' From here the formulas match the non-zero branch. With column 33 at 0, column 34
                ' is the full column 31 wherever tax applies.
                TransactionsTBLDataGridView.Rows(x).Cells(35).Value = (TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(27).Value) / 100

                TransactionsTBLDataGridView.Rows(x).Cells(36).Value = (TransactionsTBLDataGridView.Rows(x).Cells(31).Value - TransactionsTBLDataGridView.Rows(x).Cells(33).Value) + TransactionsTBLDataGridView.Rows(x).Cells(35).Value

                TransactionsTBLDataGridView.Rows(x).Cells(38).Value = ((TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value) * TransactionsTBLDataGridView.Rows(x).Cells(37).Value) / 100

                TransactionsTBLDataGridView.Rows(x).Cells(40).Value = ((TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value) * TransactionsTBLDataGridView.Rows(x).Cells(39).Value) / 100

                TransactionsTBLDataGridView.Rows(x).Cells(42).Value = ((TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value) * TransactionsTBLDataGridView.Rows(x).Cells(41).Value) / 100

                TransactionsTBLDataGridView.Rows(x).Cells(44).Value = ((TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value) * TransactionsTBLDataGridView.Rows(x).Cells(43).Value) / 100

                TransactionsTBLDataGridView.Rows(x).Cells(45).Value = (TransactionsTBLDataGridView.Rows(x).Cells(31).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)

                TransactionsTBLDataGridView.Rows(x).Cells(46).Value = TransactionsTBLDataGridView.Rows(x).Cells(33).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value

                TransactionsTBLDataGridView.Rows(x).Cells(47).Value = (TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)
                TransactionsTBLDataGridView.Rows(x).Cells(47).Value = (TransactionsTBLDataGridView.Rows(x).Cells(34).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)


                TransactionsTBLDataGridView.Rows(x).Cells(48).Value = (TransactionsTBLDataGridView.Rows(x).Cells(35).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)

                TransactionsTBLDataGridView.Rows(x).Cells(49).Value = (TransactionsTBLDataGridView.Rows(x).Cells(45).Value - TransactionsTBLDataGridView.Rows(x).Cells(46).Value) + TransactionsTBLDataGridView.Rows(x).Cells(48).Value

                TransactionsTBLDataGridView.Rows(x).Cells(54).Value = TransactionsTBLDataGridView.Rows(x).Cells(31).Value - TransactionsTBLDataGridView.Rows(x).Cells(50).Value - TransactionsTBLDataGridView.Rows(x).Cells(33).Value
                TransactionsTBLDataGridView.Rows(x).Cells(55).Value = (TransactionsTBLDataGridView.Rows(x).Cells(54).Value * TransactionsTBLDataGridView.Rows(x).Cells(28).Value)

                ' Same column 107 rule as in the discount branch.
                If TransactionsTBLDataGridView.Rows(x).Cells(47).Value = 0 Then
                    TransactionsTBLDataGridView.Rows(x).Cells(107).Value = TransactionsTBLDataGridView.Rows(x).Cells(49).Value
                Else
                    TransactionsTBLDataGridView.Rows(x).Cells(107).Value = 0
                End If

            Next

            ' Totals are recalculated after the reset, once every row is done.
            Call CalculateTotals()

        End If


    End Sub

    Private Sub OpenCashBtn_Click(sender As Object, e As EventArgs)
    End Sub

End Class
