' Event handlers on the new-item form that fill in the barcode, trim typed text, load ledger heads
' by type and work out smaller-pack prices from the bigger pack. The four bigger-pack price
' handlers share one pattern. Each first runs the third- and fourth-pack quantity handlers when
' those quantities are filled in. It then rescales all four second-pack prices in proportion to
' Qty2nd over QtyBigger.
Imports System.Data.SqlClient
Partial Public Class NewItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub RefreshBarcode_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles RefreshBarcode.LinkClicked
        ' When barcodes are enabled, SerialsTBL is refilled over the connection string taken from
        ' Form1, and only after that is the starting number read and incremented.
        If BarcodeStatusTextBox.Text = "Enable" Then
            SerialsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            SerialsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SerialsTBL)
            ' Val turns "1005" into 1005, so with prefix "IT" the barcode becomes "IT1006". An
            ' empty or non-numeric start gives Val 0, so the barcode ends in "1".
            Dim NextTransNo As String = Val(BarcodeStaringTextBox.Text) + 1
            BarCodeTxt.Text = BarcodePrefixTextBox.Text & NextTransNo
        Else
            ' With barcodes not enabled, the item name itself serves as the barcode.
            BarCodeTxt.Text = ItemNameTxt.Text
        End If
    End Sub

    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            ' Only ledger heads whose type matches the tool-strip text are loaded. A failure is
            ' shown in a message box instead of being raised.
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ItemNameDefLangTxt_LostFocus(sender As Object, e As EventArgs) Handles ItemNameDefLangTxt.LostFocus
        ' Trimming on leaving the field keeps stray spaces out of the saved name.
        ItemNameDefLangTxt.Text = ItemNameDefLangTxt.Text.Trim()
    End Sub

    Private Sub BarCodeTxt_LostFocus(sender As Object, e As EventArgs) Handles BarCodeTxt.LostFocus
        BarCodeTxt.Text = BarCodeTxt.Text.Trim()
    End Sub


    Private Sub CostBigger_TextChanged(sender As Object, e As EventArgs) Handles CostBigger.TextChanged
        ' With no smaller-pack quantity (or no bigger quantity) entered, the smaller-pack fields
        ' are left as they are. The third and fourth packs follow their own quantities.
        If Qty3rd.Text <> "" Then Qty3rd_TextChanged(sender, e)
        If Qty4th.Text <> "" Then Qty4th_TextChanged(sender, e)
        ' Val("") is 0, so the zero test also stops division when the bigger quantity is empty.
        If Not Qty2nd.Text = "" And Val(QtyBigger.Text) <> 0 Then

            ' Example: CostBigger 120, QtyBigger 12, Qty2nd 3 gives 120 / 12 * 3 = 30.
            Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the cost handler. Changing any single bigger-pack price recomputes all
    ''' four second-pack fields, not only the matching one.
    ''' </summary>
    Private Sub RetailAmtBigger_TextChanged(sender As Object, e As EventArgs) Handles RetailAmtBigger.TextChanged
        If Qty3rd.Text <> "" Then Qty3rd_TextChanged(sender, e)
        If Qty4th.Text <> "" Then Qty4th_TextChanged(sender, e)
        If Not Qty2nd.Text = "" And Val(QtyBigger.Text) <> 0 Then

            Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        End If
    End Sub

    Private Sub WholeSaleBigger_TextChanged(sender As Object, e As EventArgs) Handles WholeSaleBigger.TextChanged
        If Qty3rd.Text <> "" Then Qty3rd_TextChanged(sender, e)
        If Qty4th.Text <> "" Then Qty4th_TextChanged(sender, e)
        If Not Qty2nd.Text = "" And Val(QtyBigger.Text) <> 0 Then

            Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        End If
    End Sub

    Private Sub MRPPriceBigger_TextChanged(sender As Object, e As EventArgs) Handles MRPPriceBigger.TextChanged
        If Qty3rd.Text <> "" Then Qty3rd_TextChanged(sender, e)
        If Qty4th.Text <> "" Then Qty4th_TextChanged(sender, e)
        ' The Not applies to the whole comparison, so this reads as "Qty2nd is not empty and
        ' QtyBigger is not zero".
        If Not Qty2nd.Text = "" And Val(QtyBigger.Text) <> 0 Then

            Cost2nd.Text = Val(CostBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            RetailAmt2nd.Text = Val(RetailAmtBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            WholeSale2nd.Text = Val(WholeSaleBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
            MRPPrice2nd.Text = Val(MRPPriceBigger.Text) / Val(QtyBigger.Text) * Val(Qty2nd.Text)
        End If
    End Sub


End Class
