''' <summary>
''' Turns five entered values into a hex-and-length text string, Base64-encodes it and draws it as a
''' QR code. Button3_Click hex-encodes each value through its ConvertToHex method, stores the digit
''' counts and copies counts and hex into the TLV boxes. Button4_Click joins TLV1 to TLV15,
''' Base64-encodes the result into TextBox1, and Button1_Click renders TextBox1 as an image. The
''' buttons only give the full result when pressed in the order 3, 4, 1.
''' </summary>
Public Class QRFrm

    ''' <summary>
    ''' Each character's Asc code is written as at least two lowercase hex digits, so "AB" becomes
    ''' "4142". A code above FF gives more digits, and empty input clears the box. The other four
    ''' ConvertToHex methods do the same for their own box.
    ''' </summary>
    Public Sub ConvertToHexSellername(asciistring As String)
        Dim hex As String = ""
        For Each r As Char In asciistring
            Dim ascval As Integer = Asc(r)
            hex += String.Format("{0:x2}", Convert.ToUInt32(ascval.ToString()))
        Next
        SellerNameHex.Text = hex.ToString
    End Sub
    Public Sub ConvertToHexSellerVAT(asciistring As String)
        Dim hex As String = ""
        For Each r As Char In asciistring
            Dim ascval As Integer = Asc(r)
            hex += String.Format("{0:x2}", Convert.ToUInt32(ascval.ToString()))
        Next
        SellerVatNoHex.Text = hex.ToString
    End Sub
    Public Sub ConvertToHexSellerDatetime(asciistring As String)
        Dim hex As String = ""
        For Each r As Char In asciistring
            Dim ascval As Integer = Asc(r)
            hex += String.Format("{0:x2}", Convert.ToUInt32(ascval.ToString()))
        Next
        datetimehex.Text = hex.ToString
    End Sub
    Public Sub ConvertToHexSellerinvoicetotal(asciistring As String)
        Dim hex As String = ""
        For Each r As Char In asciistring
            Dim ascval As Integer = Asc(r)
            hex += String.Format("{0:x2}", Convert.ToUInt32(ascval.ToString()))
        Next
        invoicetotalhex.Text = hex.ToString
    End Sub
    Public Sub ConvertToHexSellervattotal(asciistring As String)
        Dim hex As String = ""
        For Each r As Char In asciistring
            Dim ascval As Integer = Asc(r)
            hex += String.Format("{0:x2}", Convert.ToUInt32(ascval.ToString()))
        Next
        VATtotalhex.Text = hex.ToString
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ConvertToHexSellername(SellernameTxt.Text)
        ' The hex text has two digits per character whose code fits in one byte. For example,
        ' "Bob" becomes "426f62", a length of 6.
        Dim xx As Integer = SellerNameHex.Text.Length
        SellernameTLV.Text = xx
        ConvertToHexSellerVAT(SellerVatNo.Text)
        Dim yy As Integer = SellerVatNoHex.Text.Length
        SellerVatNoTLV.Text = yy
        ConvertToHexSellerDatetime(datetimetxt.Text)
        Dim zz As Integer = datetimehex.Text.Length
        datetimetlv.Text = zz
        ConvertToHexSellerinvoicetotal(invoicetotaltxt.Text)
        Dim aa As Integer = invoicetotalhex.Text.Length
        invoicetotaltlv.Text = aa
        ConvertToHexSellervattotal(VATtotaltxt.Text)
        Dim bb As Integer = VATtotalhex.Text.Length
        VATtotaltlv.Text = bb
        ' Halving the digit count gives back the character count, so 6 becomes 3. The division
        ' yields a Double, so an odd count would show ".5".
        TLV2.Text = Val(SellernameTLV.Text) / 2
        TLV3.Text = SellerNameHex.Text
        TLV5.Text = Val(SellerVatNoTLV.Text) / 2
        TLV6.Text = SellerVatNoHex.Text
        TLV8.Text = Val(datetimetlv.Text) / 2
        TLV9.Text = datetimehex.Text
        TLV11.Text = Val(invoicetotaltlv.Text) / 2
        TLV12.Text = invoicetotalhex.Text
        TLV14.Text = Val(VATtotaltlv.Text) / 2
        TLV15.Text = VATtotalhex.Text
    End Sub

    Private Sub QRFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim qrGen As New QRCoder.QRCodeGenerator
        ' Error-correction level Q makes the code larger but able to survive more damage.
        Dim qrData = qrGen.CreateQrCode(TextBox1.Text, QRCoder.QRCodeGenerator.ECCLevel.Q)
        Dim qr As New QRCoder.QRCode(qrData)
        Dim oldImage As System.Drawing.Image = PictureBox1.Image
        ' Each module of the code is drawn as a 6-pixel square. The new image is assigned before
        ' the old one is disposed, so the PictureBox never shows a disposed image.
        PictureBox1.Image = qr.GetGraphic(6)
        If oldImage IsNot Nothing Then oldImage.Dispose()
        qr.Dispose()
        qrData.Dispose()
        qrGen.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.AppendText("your new text" & Environment.NewLine)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' TLV1, TLV4, TLV7, TLV10 and TLV13 are never set in this class. Their current text is
        ' joined in unchanged.
        Dim xaxa As String = TLV1.Text & TLV2.Text & TLV3.Text & TLV4.Text & TLV5.Text & TLV6.Text & TLV7.Text & TLV8.Text & TLV9.Text & TLV10.Text & TLV11.Text & TLV12.Text & TLV13.Text & TLV14.Text & TLV15.Text
        ' The Base64 covers the ASCII bytes of the joined hex digits and decimal counts.
        ' ASCIIEncoding replaces any non-ASCII character with "?".
        base64txt.Text = Convert.ToBase64String(New System.Text.ASCIIEncoding().GetBytes(xaxa))
        ' The Base64 text is placed in TextBox1 so that Button1_Click can draw it.
        TextBox1.Text = base64txt.Text
    End Sub
End Class
