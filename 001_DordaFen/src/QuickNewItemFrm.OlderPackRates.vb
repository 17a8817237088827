' Fills in prices for the smaller packs of a new item and the code and default fields, working
' only through the form's text boxes. The Qty handlers scale the biggest pack's per-unit cost,
' retail, wholesale and MRP to the third or fourth pack. The percent handlers add a markup to a
' pack's cost. The barcode link builds the next code, and the combo focus handlers copy name and
' code into their related fields and reset defaults. Several handlers write the same boxes, so
' whichever runs last sets the shown value.
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-unit value times pack quantity: with CostBigger 120, QtyBigger 12 and Qty3rd 5, Cost3rd
    ''' becomes 120 / 12 * 5 = 50. Val turns blank or non-numeric text into 0, so a zero QtyBigger
    ''' gives Double division, showing Infinity or NaN rather than raising an error.
    ''' </summary>
    Private Sub Qty3rd_TextChanged(sender As Object, e As EventArgs)
        Cost3rd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        RetailAmt3rd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        WholeSale3rd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
        MRPPrice3rd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty3rd.Text)
    End Sub

    Private Sub Qty4th_TextChanged(sender As Object, e As EventArgs)
        Cost4th.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        RetailAmt4th.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        WholeSale4th.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
        MRPPrice4th.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty4th.Text)
    End Sub

    ''' <summary>
    ''' Cost plus a percent markup: cost 200 with 15 gives 200 * 15 / 100 + 200 = 230. The wholesale
    ''' and MRP handlers below apply the same formula to their own pack.
    ''' </summary>
    Private Sub RetailPerBigger_TextChanged(sender As Object, e As EventArgs)
        RetailAmtBigger.Text = Val(CostBigger.Text) * Val(RetailPerBigger.Text) / 100 + Val(CostBigger.Text)
    End Sub

    Private Sub RetailPer2nd_TextChanged(sender As Object, e As EventArgs)
        RetailAmt2nd.Text = Val(Cost2nd.Text) * Val(RetailPer2nd.Text) / 100 + Val(Cost2nd.Text)
    End Sub

    ''' <summary>
    ''' RetailAmt3rd is also set by Qty3rd_TextChanged, so the later of the two events decides its
    ''' value.
    ''' </summary>
    Private Sub RetailPer3rd_TextChanged(sender As Object, e As EventArgs)
        RetailAmt3rd.Text = Val(Cost3rd.Text) * Val(RetailPer3rd.Text) / 100 + Val(Cost3rd.Text)
    End Sub

    Private Sub RetailPer4th_TextChanged(sender As Object, e As EventArgs)
        RetailAmt4th.Text = Val(Cost4th.Text) * Val(RetailPer4th.Text) / 100 + Val(Cost4th.Text)
    End Sub

    Private Sub WholePerBigger_TextChanged(sender As Object, e As EventArgs)
        WholeSaleBigger.Text = Val(CostBigger.Text) * Val(WholePerBigger.Text) / 100 + Val(CostBigger.Text)
    End Sub

    Private Sub WholePer2nd_TextChanged(sender As Object, e As EventArgs)
        WholeSale2nd.Text = Val(Cost2nd.Text) * Val(WholePer2nd.Text) / 100 + Val(Cost2nd.Text)
    End Sub

    Private Sub WholePer3rd_TextChanged(sender As Object, e As EventArgs)
        WholeSale3rd.Text = Val(Cost3rd.Text) * Val(WholePer3rd.Text) / 100 + Val(Cost3rd.Text)
    End Sub

    Private Sub WholePer4th_TextChanged(sender As Object, e As EventArgs)
        WholeSale4th.Text = Val(Cost4th.Text) * Val(WholePer4th.Text) / 100 + Val(Cost4th.Text)
    End Sub

    Private Sub MRPBPerBigger_TextChanged(sender As Object, e As EventArgs)
        MRPPriceBigger.Text = Val(CostBigger.Text) * Val(MRPBPerBigger.Text) / 100 + Val(CostBigger.Text)
    End Sub

    Private Sub MRPBPer2nd_TextChanged(sender As Object, e As EventArgs)
        MRPPrice2nd.Text = Val(Cost2nd.Text) * Val(MRPBPer2nd.Text) / 100 + Val(Cost2nd.Text)
    End Sub

    Private Sub MRPBPer3rd_TextChanged(sender As Object, e As EventArgs)
        MRPPrice3rd.Text = Val(Cost3rd.Text) * Val(MRPBPer3rd.Text) / 100 + Val(Cost3rd.Text)
    End Sub

    Private Sub MRPBPer4th_TextChanged(sender As Object, e As EventArgs)
        MRPPrice4th.Text = Val(Cost4th.Text) * Val(MRPBPer4th.Text) / 100 + Val(Cost4th.Text)
    End Sub


    Private Sub RefreshBarcode_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        If BarcodeStatusTextBox.Text = "Enable" Then

            ' The connection string is taken from Form1's text box before filling, so the adapter
            ' uses whatever connection that form currently shows.
            Me.SerialsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.SerialsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SerialsTBL)
            Dim barCodeStr As String

            barCodeStr = Val(BarcodeStaringTextBox.Text) + 1
            BarCodeTxt.Text = BarcodePrefixTextBox.Text + barCodeStr

        Else
            ' When barcodes are not set to "Enable", the item name itself serves as the barcode
            ' text.
            BarCodeTxt.Text = ItemNameTxt.Text
        End If


    End Sub

    ''' <summary>
    ''' Each time focus arrives, these assignments overwrite any edits in the default-language name,
    ''' item code, manufacturer, rack, expiry and due fields.
    ''' </summary>
    Private Sub TaxClassCmb_GotFocus(sender As Object, e As EventArgs)
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ItemCodeTxt.Text = BarCodeTxt.Text
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"
        ExpiryCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"
    End Sub
    Private Sub CategoryCmb_GotFocus(sender As Object, e As EventArgs)
        ItemNameDefLangTxt.Text = ItemNameTxt.Text
        ItemCodeTxt.Text = BarCodeTxt.Text
        ManufactCmb.Text = "<Default>"
        RackCmb.Text = "<Default>"
        ExpiryCmb.Text = "Disabled"
        DueTittleCmb.Text = "Nill"
    End Sub
    Private Sub BarCodeTxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Trimming on leaving the box keeps stray spaces out of the code that the focus handlers
        ' copy into ItemCodeTxt.
        BarCodeTxt.Text = BarCodeTxt.Text.Trim()
    End Sub
    Private Sub KeyBoardPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Returning focus lets a new code be typed or scanned at once.
    ''' </summary>
    Private Sub ClearBtn_Click(sender As Object, e As EventArgs)
        BarCodeTxt.Text = ""
        BarCodeTxt.Focus()
    End Sub

End Class
