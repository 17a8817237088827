Partial Public Class EditItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the larger pack's MRP changes, so editing its cost, retail or wholesale alone
    ''' leaves the smaller pack's figures unchanged.
    ''' </summary>
    Private Sub MRPPriceBigger_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MRPPriceBigger.TextChanged
        If Qty2nd.Text = "" Then Exit Sub
        ' Unit price times smaller quantity: cost 120 for 12, quantity 5 gives 50. A blank or zero
        ' larger quantity yields Infinity or NaN, not an error.
        Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
    End Sub

End Class
