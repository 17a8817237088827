' Serves the transaction form's context menu and buttons, mostly by copying the current voucher's
' title, number, party or amounts into another form and then showing that form on top. Bill-wise
' settlement is handed over only for saved return vouchers, and this form closes afterwards.
' Entering an item row shows its unit conversions and loads its picture from the Items folder. The
' QR button packs seller, tax number, timestamp, total and tax into tag-length-value fields,
' Base64-encodes them, draws the QR image and saves the voucher setting table.
Imports System.Data.SqlClient
Imports QRCoder
Imports System.Text
Imports zxing
Imports zxing.Common
Imports zxing.datamatrix.encoder
Imports System.Runtime.InteropServices.WindowsRuntime


Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------
    '           Attach Document
    '----------------------------------------------------
    Private Sub AttachDocumentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttachDocumentToolStripMenuItem.Click
        ' Both interface captions lead to the same steps: heading "Transactions", the voucher
        ' title and number go to AttachDocFrm before it is shown on top.
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            AttachDocFrm.HeadTxt.Text = "Transactions"
            AttachDocFrm.DocNameTxt.Text = TittleHead.Text
            AttachDocFrm.DocNoTxt.Text = VcNoTxt.Text
            AttachDocFrm.Show()
            AttachDocFrm.TopMost = True
        Else
            AttachDocFrm.HeadTxt.Text = "Transactions"
            AttachDocFrm.DocNameTxt.Text = TittleHead.Text
            AttachDocFrm.DocNoTxt.Text = VcNoTxt.Text
            AttachDocFrm.Show()
            AttachDocFrm.TopMost = True
        End If
    End Sub

    '----------------------------------------------------
    '           F1
    '----------------------------------------------------
    Private Sub ShowProfitF1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowProfitF1ToolStripMenuItem.Click
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            ' Adds cell 55 of every transaction row into running_total; with no rows the profit
            ' shown is 0.
            Dim running_total As String = 0
            For i = 0 To TransactionsTBLDataGridView.RowCount - 1
                running_total += TransactionsTBLDataGridView.Rows(i).Cells(55).Value
            Next
            Dim myprofit As String = running_total

            ShowProfitFrm.Show()
            ShowProfitFrm.TopMost = True
            ShowProfitFrm.ProfitTxt.Text = myprofit
        Else
            Dim running_total As String = 0
            For i = 0 To TransactionsTBLDataGridView.RowCount - 1
                running_total += TransactionsTBLDataGridView.Rows(i).Cells(55).Value
            Next
            Dim myprofit As String = running_total

            ShowProfitFrm.Show()
            ShowProfitFrm.TopMost = True
            ShowProfitFrm.ProfitTxt.Text = myprofit
        End If
    End Sub
    '----------------------------------------------------
    '           Bill Wise Settle
    '----------------------------------------------------
    Private Sub BillWiseSettlementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BillWiseSettlementToolStripMenuItem.Click
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            ' A party must be chosen before settlement can start.
            If PartyMain.Text = "" Then
                MsgBox("Please Setlect Party")
            Else
                ' Only vouchers whose current setting row names Sales Return or Purchase Return in
                ' column 1 can be settled bill-wise.
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    ' Alter being checked is taken as the voucher already being saved; otherwise
                    ' the user is asked to save first.
                    If Alter.Checked = True Then
                        BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                        BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                        BillWiseSettle02.partynametxt.Text = PartyMain.Text
                        BillWiseSettle02.backvouchername.Text = TittleHead.Text
                        BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                        ' The net bill amount becomes the amount that BillWiseSettle02 works
                        ' against for this voucher.
                        BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text
                        BillWiseSettle02.Show()
                        BillWiseSettle02.TopMost = True
                        ' This form closes once the settlement form has its data, so any unsaved
                        ' edits here are not kept.
                        Me.Close()
                    Else
                        MsgBox("Please save the voucher")
                    End If
                Else
                    MsgBox("Sales Return and Purchase Return Only")
                End If
            End If
        Else
            If PartyMain.Text = "" Then
                MsgBox("Please Setlect Party")
            Else
                If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    If Alter.Checked = True Then
                        BillWiseSettle02.VcNameTxt.Text = TittleHead.Text
                        BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text
                        BillWiseSettle02.partynametxt.Text = PartyMain.Text
                        BillWiseSettle02.backvouchername.Text = TittleHead.Text
                        BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text
                        BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text
                        BillWiseSettle02.Show()
                        BillWiseSettle02.TopMost = True
                        Me.Close()
                    Else
                        MsgBox("Please save the voucher")
                    End If
                Else
                    MsgBox("Sales Return and Purchase Return Only")
                End If
            End If
        End If

    End Sub
    '-------------------------------------------------------------
    '    Narration
    '-------------------------------------------------------------
    Private Sub NarrationTxt_GotFocus(sender As Object, e As EventArgs) Handles NarrationTxt.GotFocus
        ' Khaki marks the narration box while it has focus, and white restores it on leaving.
        NarrationTxt.BackColor = Color.Khaki
    End Sub

    Private Sub NarrationTxt_LostFocus(sender As Object, e As EventArgs) Handles NarrationTxt.LostFocus
        NarrationTxt.BackColor = Color.White
    End Sub

    Private Sub LineDescBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub NarrationBtn_Click(sender As Object, e As EventArgs) Handles NarrationBtn.Click
        ' DescriptionsFrm opens under the heading "Narration" with the current narration text to
        ' edit.
        DescriptionsFrm.MoveLbl.Text = "Narration"
        DescriptionsFrm.TextBox1.Text = NarrationTxt.Text
        DescriptionsFrm.Show()
        DescriptionsFrm.TopMost = True
    End Sub
    '-------------------------------------------------------------
    '    On Cell Enter
    '-------------------------------------------------------------
    Private Sub ItemHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellContentClick

    End Sub

    ' The item picture last loaded from the Items folder into ItemImagePictureBox1.
    Private ItemFileImage As Image

    Private Sub ItemHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellEnter
        ' Any error in the conversion part jumps to ErrHandle, so the picture is still loaded;
        ' without an error, control also falls through to ErrHandle.
        On Error GoTo ErrHandle

        ' Unit conversions show only when column 7 says "Conversion Enabled" and search text has
        ' been typed; otherwise the conversion grid is hidden.
        If ItemHeadTblDataGridView.CurrentRow.Cells(7).Value = "Conversion Enabled" And SearchText2.Text <> "" Then
            UnitConvertionHeadDataGridView.Visible = True
            UnitConvertionHeadDataGridView.BringToFront()
            ' <summary>
            ' Multiple heavy item entry
            '  </summary>

            If HeavyItemListTxt.Text = "Manage Heavy Item List" Then
                ' In heavy item mode nothing is queried while scanning barcodes.
                If Not ItemSearchModeComboBox.Text = "Barcode Scan" Then
                    ' <summary>
                    ' Text review for short text
                    ' </summary>
                    If SearchText2.Text.Length <= 1 Then
                        ' One character or less of search text clears the grid instead of
                        ' querying.
                        UnitConvertionHeadDataGridView.DataSource = Nothing
                    Else
                        ' <summary>
                        ' Search Made in view for makeing it quick
                        '  </summary>        
                        Using con As New SqlConnection(MdiMainFrm.DTConText.Text)
                            Dim sq As New SqlCommand("
            SELECT TOP 10 ConvID, ConvItemCode, ConvItemName, ConvBarcode, ConvMainUnit, ConvCostPrice, ConvRetailPrice, ConvMRP, ConvWholesalePrice, ConvtedUnit, ConvUnitOfMessure, ConvLastCost, ConvAverageCost, ConvLandingCost
            FROM UnitConvertionHead 
            WHERE ConvItemCode = @Search
            ORDER BY ConvItemCode", con)
                            ' The item code in column 3 selects at most ten conversion rows.
                            sq.Parameters.AddWithValue("@Search", ItemHeadTblDataGridView.CurrentRow.Cells(3).Value)
                            Dim dt As New DataTable
                            Dim sda As New SqlDataAdapter(sq)
                            sda.Fill(dt)
                            UnitConvertionHeadDataGridView.DataSource = dt
                        End Using
                    End If

                End If
            Else
                ' Outside heavy item mode the already-loaded conversions are filtered in memory;
                ' single quotes are doubled, so code A'B becomes the filter ConvItemCode = 'A''B'.
                UnitConvertionHeadBindingSource.Filter = "ConvItemCode = '" & Convert.ToString(ItemHeadTblDataGridView.CurrentRow.Cells(3).Value).Replace("'", "''") & "'"
            End If
        Else
            UnitConvertionHeadDataGridView.Visible = False
        End If
ErrHandle:
        ' Resets the active error so the next On Error handler can take effect.
        On Error GoTo -1

        On Error GoTo ErrHandle2

        ' Cleared first so a failed load does not keep the previous item's picture. Only the
        ' picture read from a file is disposed: the box's binding reuses its own null picture.
        ItemImagePictureBox1.Image = Nothing
        If ItemFileImage IsNot Nothing Then ItemFileImage.Dispose()
        ItemFileImage = Nothing
        ' The picture is the item code plus ".jpg" under PathTxt's Items folder, so code 1001
        ' loads Items\1001.jpg.
        Dim Myimghhg As String = ItemHeadTblDataGridView.CurrentRow.Cells(3).Value + ".jpg"
        Dim fullpath As String
        Dim pat As String = MdiMainFrm.PathTxt.Text & "\Items\"
        fullpath = pat & Myimghhg
        ' Image.FromFile keeps the file open until the image is disposed, which is why the
        ' previous picture is disposed above; a missing file jumps to ErrHandle2 and leaves the
        ' box empty.
        ItemFileImage = Image.FromFile(fullpath)
        ItemImagePictureBox1.Image = ItemFileImage
ErrHandle2:
    End Sub

    '-------------------------------------------------------------
    '    Get QR code
    '-------------------------------------------------------------
    Private Function getTLV(tag As Integer, value As String) As String
        ' One field is a tag character, a length character counting the value's UTF-8 bytes and
        ' the value's UTF-8 bytes, one character per byte, so getTLV(4, "150.00")
        ' gives Chr(4) + Chr(6) + "150.00".
        Dim valueBytes As Byte() = Encoding.UTF8.GetBytes(value)
        ' ChrW stores the byte count as a single character, so a value's length fits in one byte
        ' only up to 255 bytes.
        Return Chr(tag) + ChrW(valueBytes.Length) + Encoding.GetEncoding(28591).GetString(valueBytes)
    End Function

    Private Sub QrBtn_Click(sender As Object, e As EventArgs) Handles QrBtn.Click

        ' A new voucher takes its timestamp from the voucher date; when altering, dtpNow keeps the
        ' value it already holds.
        If Alter.Checked = False Then
            dtpNow.Value = DatePicMain.Value
        End If
        ' The "s" pattern gives yyyy-MM-ddTHH:mm:ss, and the appended Z completes the timestamp
        ' text.
        Dim d = String.Format("{0:s}", dtpNow.Value) + "Z"
        txtTimeStamp.Text = d
        Try
            Dim seller As String = getTLV(1, Trim(MdiMainFrm.ComNameTextBox.Text))
            Dim vatNumber As String = getTLV(2, Trim(MdiMainFrm.ComTaxNoTextBox.Text))
            Dim timeStamp As String = getTLV(3, Trim(txtTimeStamp.Text))
            ' Val reads the leading number and the format fixes two decimals, so "1234.5" becomes
            ' "1234.50" and empty text becomes "0.00".
            Dim invoiceTotal As String = getTLV(4, Format(Val(BillAmountNet.Text), "0.00"))
            Dim vatTotal As String = getTLV(5, Format(Val(TotalTaxTxt.Text), "0.00"))
            ' The fields are joined in tag order 1 to 5, taken one byte per character and then
            ' Base64 encoded to make the QR text.
            Dim bytes As Byte() = Encoding.GetEncoding(28591).GetBytes(seller + vatNumber + timeStamp + invoiceTotal + vatTotal)
            Dim qrCodeText As String = Convert.ToBase64String(bytes)
            QrTxt.Text = qrCodeText
            Dim qrGenerator As New QRCoder.QRCodeGenerator()
            ' Error correction level Q is used, and GetGraphic(6) draws each module six pixels
            ' wide.
            Dim qrCodeData As QRCoder.QRCodeData = qrGenerator.CreateQrCode(QrTxt.Text, QRCoder.QRCodeGenerator.ECCLevel.Q)
            Dim qrCode As New QRCoder.QRCode(qrCodeData)
            QrPic.Image = qrCode.GetGraphic(6)
        Catch ex As Exception
            ' After a failure the message is shown and the steps below still run with whatever
            ' image QrPic already had.
            MessageBox.Show(ex.Message)
        End Try
        ' The image is copied into the bound picture box, the edit is committed and the voucher
        ' setting table is written to the database through its adapter.
        VoucherQRcodePictureBox.Image = QrPic.Image
        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.VoucherSettingTBLTableAdapter.Update(Me.DordaFenDBDataSet)
    End Sub

    Private Sub Panel31_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub ShortKKeyBtn_Click(sender As Object, e As EventArgs) Handles ShortKKeyBtn.Click
        ' The short key list is shown in a message box with a single OK button.
        Dim opMag As MsgBoxResult = MsgBox(ShortKeyTxt.Text, MsgBoxStyle.OkOnly, "Short Keys")
        If opMag = MsgBoxResult.Ok Then
            Exit Sub
        End If
    End Sub
    '---------------------------------------------------
    '   Multi reference
    '---------------------------------------------------
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking lets the reference box take several lines at 65 pixels high; unchecking only
        ' turns multiline off.
        If CheckBox1.Checked = True Then
            ReferMain.Multiline = True
            ReferMain.Height = 65
            ReferMain.Focus()
        Else
            ReferMain.Multiline = False
        End If
    End Sub
End Class
