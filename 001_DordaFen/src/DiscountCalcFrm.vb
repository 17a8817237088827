''' <summary>
''' Derives a discount from a tax-inclusive total: the tax percentage is removed to get a pre-tax
''' rate, which is subtracted from the shown rate, formatted to the main form's decimal setting, and
''' on OK written into the current transaction row before that form's recalculation timer starts.
''' </summary>
Public Class DiscountCalcFrm
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()

    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Dim totalamt As Double = Val(TextBox1.Text)
        Dim taxper As Double = Val(TaxPerLBL.Text)
        Dim taxcal As Double
        Dim newrate As Double
        Dim disclbl As Double

        taxcal = Val(taxper) + 100
        ' Strips tax from the total, e.g. total 118 with tax 18 gives 118 / 118 * 100 = 100.
        newrate = Val(totalamt) / Val(taxcal) * 100
        disclbl = Val(RateLBL.Text) - Val(newrate)
        discountlbl.Text = Val(disclbl)

        ' The format specifier inside the braces comes from the main form's decimal-places text
        ' box.
        Dim dsname As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        discountlbl.Text = String.Format(System.Globalization.CultureInfo.InvariantCulture, dsname, CDbl(discountlbl.Text)) 'Note: the CDbl() function converts the string to a number
        ' Removes group separators because Val stops at a comma, so "1,234" would read back as 1
        ' at OK.
        discountlbl.Text = discountlbl.Text.Replace(",", String.Empty)

    End Sub

    Private Sub okbtn_Click(sender As Object, e As EventArgs) Handles okbtn.Click
        ' Cell 46 of the current row receives the discount.
        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = Val(discountlbl.Text)
        MainTransaction2.CalculateValTimer.Enabled = True

        Me.Close()
    End Sub
End Class
