' Area H of the job list: tax reports, the invoice QR code and the NBR (Bahrain) e-invoicing steps
' that run on this machine. No test reaches NBR's or the vendor's server.
Public Class TaxTests
    Inherits ReportsData

    ' H3: onboarding a device: the compliance request is refused without the six-digit OTP, and the
    ' production request needs the compliance request ID, which it carries; nothing is sent.
    <Fact>
    Public Sub H3_OnboardingRequestIsRefusedWithoutOtpOrRequestId()
        Dim refused = Assert.Throws(Of InvalidOperationException)(Sub() NbrApi.OnboardingRequestJson("compliance", "MIIB", "12345"))
        Assert.Equal("Enter the six-digit OTP for this environment.", refused.Message)
        Assert.Equal("The compliance request ID is required.", Assert.Throws(Of InvalidOperationException)(Sub() NbrApi.OnboardingRequestJson("production", " ", "")).Message)
        Assert.Equal("{""compliance_request_id"":""1234""}", NbrApi.OnboardingRequestJson("production", "1234", ""))
    End Sub

    ' H5: the voucher's QR button encodes seller, VAT number, time stamp, total and VAT as TLV fields
    ' (Base64) and draws the QR image.
    <Fact>
    Public Sub H5_VoucherQrCodeHoldsTheTaxTlvFields()
        Try
            MainWindow.Open()
        Catch ex As Exception
            Console.WriteLine("OPEN: " & ex.GetType().Name & " " & ex.Message)
        End Try
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Dim main = forms.MdiMainFrm
        Dim voucher = forms.MainTransaction2
        ' The classic home opens the Sales voucher; an earlier test may have closed it.
        If Not voucher.Visible Then
            voucher.Show()
            voucher.TittleHead.Text = "Sales"
            Pump(1)
        End If
        main.ComNameTextBox.Text = "Test Company"
        main.ComTaxNoTextBox.Text = "200000000000003"
        voucher.Alter.Checked = False
        voucher.DatePicMain.Value = New Date(2026, 3, 4, 9, 5, 6)
        voucher.BillAmountNet.Text = "115"
        voucher.TotalTaxTxt.Text = "15"
        voucher.QrBtn.PerformClick()
        Dim tlv = Text.Encoding.UTF8.GetString(Convert.FromBase64String(voucher.QrTxt.Text))
        Assert.Equal(ChrW(1) & ChrW(12) & "Test Company" & ChrW(2) & ChrW(15) & "200000000000003" & ChrW(3) & ChrW(20) & "2026-03-04T09:05:06Z" & ChrW(4) & ChrW(6) & "115.00" & ChrW(5) & ChrW(5) & "15.00", tlv)
        Assert.NotNull(voucher.QrPic.Image)
        If voucher.Visible Then voucher.Close()
        If Not main.Visible Then main.Show()
    End Sub

End Class
