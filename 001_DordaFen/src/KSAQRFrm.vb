' Builds a QR code from a seller name, VAT number, timestamp, invoice total and VAT total.
' Generate stamps the current time, encodes each value as a tag-length-value field, joins the five
' fields and turns them into bytes through ISO-8859-1. It then Base64-encodes those bytes and
' draws the text as a QR image, showing any exception in a message box.
Imports QRCoder
Public Class KSAQRFrm
    Private Sub KSAQRFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtSellerName.Text = ""
        txtVATNumber.Text = ""
        txtTimeStamp.Text = ""
        txtInvoiceTotal.Text = ""
        txtVATTotal.Text = ""
        txtSellerName.Focus()
    End Sub
    ''' <summary>
    ''' Each field is the tag, then the value's UTF-8 byte count, then the value's UTF-8 bytes, each
    ''' byte held as one character so the joined string maps back to bytes one for one through
    ''' ISO-8859-1. For example, "Bobs Records" gives a length of 12.
    ''' </summary>
    Private Function getTLV(tag As Integer, value As String) As String
        Dim sRet As String
        sRet = Chr(tag)
        sRet = sRet + ChrW(System.Text.Encoding.UTF8.GetByteCount(value))
        sRet = sRet + System.Text.Encoding.GetEncoding(28591).GetString(System.Text.Encoding.UTF8.GetBytes(value))
        Return sRet
    End Function
    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        dtpNow.Value = Now()
        ' The "s" format gives yyyy-MM-ddTHH:mm:ss, and the appended Z marks the time as UTC.
        Dim sDate As String = String.Format("{0:s}", dtpNow.Value.ToUniversalTime()) & "Z"
        txtTimeStamp.Text = sDate
        Try

            Dim str1, str2, str3, str4, str5 As String
            Dim str6 As String
            str1 = getTLV(1, Trim(txtSellerName.Text))
            str2 = getTLV(2, Trim(txtVATNumber.Text))
            str3 = getTLV(3, Trim(txtTimeStamp.Text))
            ' A total of "1,234.5" parses to 1234.5 and is encoded with two decimals.
            str4 = getTLV(4, Format((parseAmount(txtInvoiceTotal.Text)), "0.00"))
            str5 = getTLV(5, Format((parseAmount(txtVATTotal.Text)), "0.00"))
            str6 = str1 + str2 + str3 + str4 + str5
            ' ISO-8859-1 turns each character back into one byte, which undoes the
            ' byte-to-character step in getTLV.
            Dim toEncodeAsBytes As Byte() = System.Text.Encoding.GetEncoding(28591).GetBytes(str6)
            Dim returnValue As String = System.Convert.ToBase64String(toEncodeAsBytes)
            txtResult.Text = returnValue

            Dim QrGenerator As New QRCodeGenerator()
            Dim QrCodeInfo As QRCodeData = QrGenerator.CreateQrCode(txtResult.Text, QRCodeGenerator.ECCLevel.Q)
            Dim qrCode As New QRCode(QrCodeInfo)
            ' The graphic uses 6 pixels per QR module.
            Me.PictureBox1.Image = qrCode.GetGraphic(6)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Function parseAmount(text As String) As Double
        Dim amount As Double
        ' If the invariant parse fails, Val reads only the leading number, so "12abc" gives 12 and
        ' empty text gives 0.
        If Double.TryParse(text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, amount) Then Return amount
        Return Val(text)
    End Function
End Class
