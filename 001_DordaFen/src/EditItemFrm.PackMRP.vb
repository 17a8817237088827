Partial Public Class EditItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the larger pack's MRP changes and refreshes the smaller packs from it.
    ''' </summary>
    Private Sub MRPPriceBigger_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MRPPriceBigger.TextChanged
        If Qty3rd.Text <> "" Then Qty3rd_TextChanged(sender, e)
        If Qty4th.Text <> "" Then Qty4th_TextChanged(sender, e)
        If Qty2nd.Text = "" Or Val(QtyBigger.Text) = 0 Then Exit Sub
        ' Unit price times smaller quantity: cost 120 for 12, quantity 5 gives 50. A blank or zero
        ' larger quantity leaves the boxes as they are.
        Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
    End Sub

End Class
