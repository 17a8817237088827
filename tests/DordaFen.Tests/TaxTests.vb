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

    ' Device material made once with openssl: a secp256k1 CSR, a secp256k1 key that is not its own, and a P-256 CSR.
    Private Const DeviceCsr As String = "MIHjMIGKAgEAMCsxDTALBgNVBAMMBGRldjExDTALBgNVBAoMBFRlc3QxCzAJBgNVBAYTAkJIMFYwEAYHKoZIzj0CAQYFK4EEAAoDQgAEw6xHJPvU3zxaiO9PJlNYRJg+bzAyPH+ZKteJnUg6B1zdSvZz4IJ7BW9OCtKS9SgenIk7hVWGp3ScEagn09ExG6AAMAoGCCqGSM49BAMCA0gAMEUCIHeHyG6nvGe+BbV/PXyGh3BgTfv7H3eqW+jFdFutfBoJAiEAk7xJyLhIWtWBToDo1d/KSLn3kWzq7hKfmUJGJ1FUDR4="
    Private Const OtherKey As String = "MHQCAQEEIP4tnHAvOO+H3VJurLxYo4ZVLjahuZCew5Qa0UsS5ICyoAcGBSuBBAAKoUQDQgAExsuYniVc0KYK/vBTnzCYMPNd94lSHaP+uSRT5ueRxDkwYaJx9Xl21tlAJmZc4JdsVoTzj8LzbQTAx/cIr4fPuw=="
    Private Const P256Csr As String = "MIHIMHECAQAwDzENMAsGA1UEAwwEZGV2MTBZMBMGByqGSM49AgEGCCqGSM49AwEHA0IABLv5pZBcFyxtV1MaZk4Muex6U//ZTd6nNbn5qY5KrZsoebj+7uvP/PCoVn24QKodRKlZLPpYHlK7mLXkMrz1ZvCgADAKBggqhkjOPQQDAgNHADBEAiBnMug9nALwI7ZBVMHKsm7jP6k9hPjL6ddRMomg6R27EgIgM05uT8LNmcP7MHGNtQn/t+9dZNvSUFtvNYSLonap1LE="

    ' H6: the compliance request carries the device's secp256k1 CSR as PEM (64-character lines); a CSR
    ' on another curve is refused before anything is sent, and so is a device setup whose key is not the CSR's.
    <Fact>
    Public Sub H6_ComplianceRequestCarriesOnlyASecp256k1Csr()
        Dim pem = "-----BEGIN CERTIFICATE REQUEST-----" & vbLf & DeviceCsr.Substring(0, 64) & vbLf & DeviceCsr.Substring(64) & vbLf & "-----END CERTIFICATE REQUEST-----" & vbLf
        Dim json = NbrApi.OnboardingRequestJson("compliance", pem, "123456")
        Dim sent = Text.Encoding.UTF8.GetString(Convert.FromBase64String(json.Split(""""c)(3)))
        Assert.Equal(DeviceCsr, sent.Replace("-----BEGIN CERTIFICATE REQUEST-----", "").Replace("-----END CERTIFICATE REQUEST-----", "").Replace(vbCrLf, ""))
        Assert.StartsWith("-----BEGIN CERTIFICATE REQUEST-----" & vbCrLf & DeviceCsr.Substring(0, 64) & vbCrLf, sent)
        Assert.Equal("The CSR must carry an EC secp256k1 public key.", Assert.Throws(Of IO.InvalidDataException)(Sub() NbrApi.OnboardingRequestJson("compliance", P256Csr, "123456")).Message)
        ' Saving the device setup checks the key against the CSR first: another key is refused and no folder is made.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "nbr-" & Guid.NewGuid().ToString("N"))
        Dim data As New NbrOnboardingData With {.CompanyKey = "C1", .BranchKey = "B1", .DeviceName = "Till", .SupplierVAT = "200000000000002",
            .CommonName = "Till", .SerialNumber = "1-Dorda|2-1.0|3-T1", .Organization = "Test Company", .Location = "Manama", .SubCR = "123456-1",
            .Csr = pem, .PrivateKey = OtherKey}
        Assert.Equal("The private key does not belong to this device's CSR.", Assert.Throws(Of IO.InvalidDataException)(Sub() NbrOnboardingSession.Create(folder, data)).Message)
        Assert.False(IO.Directory.Exists(folder))
    End Sub

    ' H7: NbrInvoice checks the invoice's codes against the NBR code lists: BHD, 388, CR, cash (10), BH, CPR
    ' and pieces (H87) pass; a code outside its list is named in the problems shown before issue.
    <Fact>
    Public Sub H7_InvoiceCodesAreCheckedAgainstTheNbrCodeLists()
        Dim uuid = Guid.NewGuid().ToString()
        Dim header As New DataTable(), items As New DataTable()
        For Each c In {"InvoiceUUID", "InvoiceTypeCode", "DocumentCurrencyCode", "SupplierIdentifierScheme", "PaymentMeansCode", "SupplierCountryCode", "CustomerCountryCode", "CustomerIdentifierScheme"} : header.Columns.Add(c) : Next
        For Each c In {"InvoiceUUID", "LineID", "ItemName", "UnitCode", "VATCategory"} : items.Columns.Add(c) : Next
        header.Rows.Add(uuid, "388", "BHD", "CR", "10", "BH", "SA", "CPR")
        items.Rows.Add(uuid, "1", "Tea", "H87", "S")
        Dim codeProblems = Function(invoice As NbrInvoice) invoice.Validate().Where(Function(p) p.Contains("code list") OrElse p.Contains("VATCategory")).ToList()
        Assert.Empty(codeProblems(New NbrInvoice(header.Rows(0), items)))
        header.Rows.Add(uuid, "380", "BHX", "VAT", "99", "BHR", "SA", "CPR")
        items.Rows(0)("UnitCode") = "box" : items.Rows(0)("VATCategory") = "X"
        Dim refused = codeProblems(New NbrInvoice(header.Rows(1), items))
        Assert.Equal({"InvoiceTypeCode is not in the supplied NBR code list: 380", "DocumentCurrencyCode is not in the supplied NBR code list: BHX",
                      "SupplierIdentifierScheme is not in the supplied NBR code list: VAT", "PaymentMeansCode is not in the supplied NBR code list: 99",
                      "SupplierCountryCode is not in the supplied NBR code list: BHR", "Line 1: UnitCode is not in the supplied NBR code list: box"},
                     refused.Where(Function(p) p.Contains("code list")).ToArray())
        Assert.Contains(refused, Function(p) p.EndsWith("VATCategory must be S, Z, E or O."))
    End Sub

End Class
