Namespace Global.DordaFen
''' <summary>
''' Checks of the NBR onboarding material a device holds: the sandbox token and secret, the CSR
''' and EC secp256k1 private key the SDK generates, and the certificates NBR issues for them.
''' Keys and requests are read from their DER form (PEM, bare Base64 and Base64 of PEM text are
''' all accepted); certificates are read with X509Certificate2. Every check throws
''' InvalidDataException with the reason when it fails.
''' </summary>
Friend NotInheritable Class NbrCredentials

    ' Object identifiers as DER contents: id-ecPublicKey (1.2.840.10045.2.1), secp256k1
    ' (1.3.132.0.10) and title (2.5.4.12), which carries the invoice types a device may issue.
    Private Shared ReadOnly EcPublicKey() As Byte = {&H2A, &H86, &H48, &HCE, &H3D, &H2, &H1}
    Private Shared ReadOnly Secp256k1() As Byte = {&H2B, &H81, &H4, &H0, &HA}
    Private Const TitleOid As String = "55-04-0C"

    ''' <summary>The token is Base64 text and the secret printable text without spaces; both are needed for Basic authorization.</summary>
    Friend Shared Sub CheckSandboxAuthorization(ByVal token As String, ByVal secret As String)
        If String.IsNullOrEmpty(token) OrElse String.IsNullOrEmpty(secret) OrElse token.Length > 20000 OrElse secret.Length > 1000 OrElse
           token.Length Mod 4 <> 0 OrElse Not System.Text.RegularExpressions.Regex.IsMatch(token, "\A[A-Za-z0-9+/]+={0,2}\z") OrElse
           Not System.Text.RegularExpressions.Regex.IsMatch(secret, "\A[\x21-\x7E]+\z") Then
            Throw New IO.InvalidDataException("The NBR sandbox token and secret are missing or malformed.")
        End If
    End Sub

    ''' <summary>The CSR as one line of Base64 of its DER form, after checking it is an EC secp256k1 request.</summary>
    Friend Shared Function NormalizeCsr(ByVal csr As String) As String
        Dim der() As Byte = DecodePem(csr)
        CsrPublicKey(der)
        Return Convert.ToBase64String(der)
    End Function

    ''' <summary>The private key must be the one whose public key the CSR carries.</summary>
    Friend Shared Sub CheckGeneratedPair(ByVal csr As String, ByVal privateKey As String)
        Dim requestKey() As Byte = CsrPublicKey(DecodePem(csr))
        Dim key()() As Byte = ReadPrivateKey(DecodePem(privateKey))
        If Not requestKey.SequenceEqual(key(1)) Then Throw New IO.InvalidDataException("The private key does not belong to this device's CSR.")
        ' Where the platform has ECDsa for secp256k1, a signature proves the private value matches
        ' the public point (Mono has none; there the point the key carries is what is compared).
        Try
            Dim curve As System.Security.Cryptography.ECCurve = System.Security.Cryptography.ECCurve.CreateFromValue("1.3.132.0.10")
            Dim point As New System.Security.Cryptography.ECPoint With {.X = requestKey.Skip(1).Take(32).ToArray(), .Y = requestKey.Skip(33).ToArray()}
            Dim d() As Byte = New Byte(31 - key(0).Length) {}.Concat(key(0)).ToArray()
            Dim probe() As Byte = Guid.NewGuid().ToByteArray()
            Using signer = System.Security.Cryptography.ECDsa.Create(New System.Security.Cryptography.ECParameters With {.Curve = curve, .D = d, .Q = point}),
                  verifier = System.Security.Cryptography.ECDsa.Create(New System.Security.Cryptography.ECParameters With {.Curve = curve, .Q = point})
                If Not verifier.VerifyData(probe, signer.SignData(probe, System.Security.Cryptography.HashAlgorithmName.SHA256), System.Security.Cryptography.HashAlgorithmName.SHA256) Then
                    Throw New IO.InvalidDataException("The private key does not belong to this device's CSR.")
                End If
            End Using
        Catch ex As Exception When TypeOf ex Is NotImplementedException OrElse TypeOf ex Is PlatformNotSupportedException
        End Try
    End Sub

    ''' <summary>The DER form of the SDK's private key (SEC1 or PKCS#8), which the SDK reads back as Base64.</summary>
    Friend Shared Function DecodeSdkPrivateKey(ByVal privateKey As String) As Byte()
        Dim der() As Byte = DecodePem(privateKey)
        ReadPrivateKey(der)
        Return der
    End Function

    ''' <summary>A certificate file's bytes (DER, PEM or Base64 text) as DER, if it holds an EC secp256k1 key.</summary>
    Friend Shared Function NormalizePublicCertificate(ByVal certificate() As Byte) As Byte()
        If certificate Is Nothing OrElse certificate.Length = 0 Then Throw New IO.InvalidDataException("Select the certificate NBR issued for this device.")
        Dim der() As Byte = If(certificate(0) = &H30, certificate, DecodePem(System.Text.Encoding.ASCII.GetString(certificate)))
        Dim cert As New System.Security.Cryptography.X509Certificates.X509Certificate2(der)
        If cert.PublicKey.Oid.Value <> "1.2.840.10045.2.1" OrElse Not cert.PublicKey.EncodedParameters.RawData.Skip(2).SequenceEqual(Secp256k1) Then
            Throw New IO.InvalidDataException("The certificate must hold the device's EC secp256k1 public key.")
        End If
        Return cert.RawData
    End Function

    ''' <summary>The certificate must carry the CSR's public key and name the supplier's VAT number.</summary>
    Friend Shared Sub CheckIssuedKey(ByVal certificateBase64 As String, ByVal csr As String, ByVal vat As String)
        Dim cert As New System.Security.Cryptography.X509Certificates.X509Certificate2(NormalizePublicCertificate(Convert.FromBase64String(certificateBase64)))
        If Not cert.GetPublicKey().SequenceEqual(CsrPublicKey(DecodePem(csr))) Then Throw New IO.InvalidDataException("The certificate was not issued for this device's CSR.")
        If Not Names(cert).Any(Function(n) n.Value = vat) Then Throw New IO.InvalidDataException("The certificate does not name the supplier VAT number " & vat & ".")
    End Sub

    ''' <summary>The certificate names the VAT number and allows simplified invoices (second invoice-type flag set).</summary>
    Friend Shared Sub CheckSimplifiedCertificate(ByVal certificate() As Byte, ByVal vat As String)
        Dim attributes As List(Of KeyValuePair(Of String, String)) = Names(New System.Security.Cryptography.X509Certificates.X509Certificate2(NormalizePublicCertificate(certificate)))
        If Not attributes.Any(Function(n) n.Value = vat) Then Throw New IO.InvalidDataException("The certificate does not name the supplier VAT number " & vat & ".")
        If Not attributes.Any(Function(n) n.Key = TitleOid AndAlso System.Text.RegularExpressions.Regex.IsMatch(n.Value, "\A[01]1[01]*\z")) Then
            Throw New IO.InvalidDataException("The certificate is not issued for simplified invoices.")
        End If
    End Sub

    ''' <summary>A signing certificate (Base64 DER) for the invoice's supplier VAT number, valid today.</summary>
    Friend Shared Sub CheckDevice(ByVal certificateBase64 As String, ByVal vat As String)
        Dim der() As Byte = Convert.FromBase64String(certificateBase64)
        CheckSimplifiedCertificate(der, vat)
        Dim cert As New System.Security.Cryptography.X509Certificates.X509Certificate2(der)
        If Date.Now < cert.NotBefore OrElse Date.Now > cert.NotAfter Then Throw New IO.InvalidDataException("The device certificate is not valid today (" & cert.NotBefore.ToShortDateString() & " - " & cert.NotAfter.ToShortDateString() & ").")
    End Sub

    ''' <summary>Lowercase hex SHA-256 of the device's connected compliance certificate, after checking it fits the VAT number.</summary>
    Friend Shared Function ComplianceCertificateSha256(ByVal credentials As Dictionary(Of String, String), ByVal vat As String) As String
        Dim certificate As String = Nothing
        If Not credentials.TryGetValue("ComplianceSigningCertificate", certificate) OrElse String.IsNullOrEmpty(certificate) Then
            Throw New InvalidOperationException("In Setup, resume this device and connect its compliance signing certificate.")
        End If
        Dim der() As Byte = Convert.FromBase64String(certificate)
        CheckSimplifiedCertificate(der, vat)
        Return NbrSdk.Sha256(der)
    End Function

    ' PEM text (any label), bare Base64 or Base64 of PEM text, to DER.
    Private Shared Function DecodePem(ByVal pem As String) As Byte()
        If String.IsNullOrWhiteSpace(pem) Then Throw New IO.InvalidDataException("The CSR or key is empty.")
        Dim body As String = System.Text.RegularExpressions.Regex.Replace(pem, "-----(BEGIN|END) [A-Z0-9 ]+-----|\s", "")
        Dim bytes() As Byte
        Try
            bytes = Convert.FromBase64String(body)
        Catch ex As FormatException
            Throw New IO.InvalidDataException("The CSR or key is not PEM or Base64 text.", ex)
        End Try
        If bytes.Length > 0 AndAlso bytes(0) = AscW("-"c) Then Return DecodePem(System.Text.Encoding.ASCII.GetString(bytes))
        Return bytes
    End Function

    ' The EC point (04 | X | Y) of a PKCS#10 request: CertificationRequest { info { version,
    ' subject, SubjectPublicKeyInfo { { ecPublicKey, secp256k1 }, BIT STRING } ... } ... }.
    Private Shared Function CsrPublicKey(ByVal der() As Byte) As Byte()
        Dim request As Integer() = Whole(der)
        Dim info As Integer() = Children(der, request)(0)
        Dim spki As Integer() = Children(der, info)(2)
        Dim parts As List(Of Integer()) = Children(der, spki)
        Dim algorithm As List(Of Integer()) = Children(der, parts(0))
        If Not Content(der, algorithm(0)).SequenceEqual(EcPublicKey) OrElse Not Content(der, algorithm(1)).SequenceEqual(Secp256k1) OrElse parts(1)(0) <> &H3 Then
            Throw New IO.InvalidDataException("The CSR must carry an EC secp256k1 public key.")
        End If
        Return Content(der, parts(1)).Skip(1).ToArray()
    End Function

    ' {private value, EC point} of a SEC1 ECPrivateKey { 1, OCTET STRING, [0] curve, [1] point }
    ' or of the same wrapped in PKCS#8 { 0, { ecPublicKey, curve }, OCTET STRING }.
    Private Shared Function ReadPrivateKey(ByVal der() As Byte) As Byte()()
        Dim parts As List(Of Integer()) = Children(der, Whole(der))
        Dim curve() As Byte = Nothing
        If parts.Count = 3 AndAlso parts(1)(0) = &H30 Then
            Dim algorithm As List(Of Integer()) = Children(der, parts(1))
            If Not Content(der, algorithm(0)).SequenceEqual(EcPublicKey) Then Throw New IO.InvalidDataException("The private key is not an EC key.")
            curve = Content(der, algorithm(1))
            der = Content(der, parts(2))
            parts = Children(der, Whole(der))
        End If
        Dim value() As Byte = Nothing, point() As Byte = Nothing
        For Each part As Integer() In parts.Skip(1)
            Select Case part(0)
                Case &H4 : value = Content(der, part)
                Case &HA0 : curve = Content(der, Children(der, part)(0))
                Case &HA1 : point = Content(der, Children(der, part)(0)).Skip(1).ToArray()
            End Select
        Next
        If value Is Nothing OrElse curve Is Nothing OrElse Not curve.SequenceEqual(Secp256k1) Then Throw New IO.InvalidDataException("The private key must be an EC secp256k1 key.")
        If point Is Nothing Then Throw New IO.InvalidDataException("The private key does not carry its public key.")
        Return {value, point}
    End Function

    ' Attribute type (OID contents as hex) and text of every name attribute in the subject and in
    ' the subject alternative name's directory names.
    Private Shared Function Names(ByVal cert As System.Security.Cryptography.X509Certificates.X509Certificate2) As List(Of KeyValuePair(Of String, String))
        Dim result As New List(Of KeyValuePair(Of String, String))
        CollectNames(cert.SubjectName.RawData, result)
        Dim alternative As System.Security.Cryptography.X509Certificates.X509Extension = cert.Extensions("2.5.29.17")
        If alternative IsNot Nothing Then CollectNames(alternative.RawData, result)
        Return result
    End Function

    Private Shared Sub CollectNames(ByVal der() As Byte, ByVal result As List(Of KeyValuePair(Of String, String)))
        Dim pending As New Stack(Of Integer())
        pending.Push(Whole(der))
        While pending.Count > 0
            Dim parts As List(Of Integer()) = Children(der, pending.Pop())
            ' An AttributeTypeAndValue: SEQUENCE { OID, string }.
            If parts.Count = 2 AndAlso parts(0)(0) = &H6 AndAlso {&HC, &H13, &H16, &H14, &H1E}.Contains(parts(1)(0)) Then
                Dim value() As Byte = Content(der, parts(1))
                result.Add(New KeyValuePair(Of String, String)(BitConverter.ToString(Content(der, parts(0))), If(parts(1)(0) = &H1E, System.Text.Encoding.BigEndianUnicode.GetString(value), System.Text.Encoding.UTF8.GetString(value))))
                Continue While
            End If
            For Each part As Integer() In parts
                If (part(0) And &H20) <> 0 Then pending.Push(part)
            Next
        End While
    End Sub

    ' DER elements as {tag, content start, content length}.
    Private Shared Function Whole(ByVal der() As Byte) As Integer()
        Dim top As List(Of Integer()) = Children(der, {0, 0, der.Length})
        If top.Count <> 1 OrElse top(0)(0) <> &H30 Then Throw New IO.InvalidDataException("The data is not one DER structure.")
        Return top(0)
    End Function

    Private Shared Function Children(ByVal der() As Byte, ByVal parent As Integer()) As List(Of Integer())
        Dim result As New List(Of Integer())
        Dim position As Integer = parent(1), last As Integer = parent(1) + parent(2)
        While position < last
            If position + 2 > last Then Throw New IO.InvalidDataException("Truncated DER data.")
            Dim tag As Integer = der(position), length As Integer = der(position + 1)
            position += 2
            If length > &H80 AndAlso length <= &H84 Then
                Dim count As Integer = length - &H80
                If position + count > last Then Throw New IO.InvalidDataException("Truncated DER data.")
                length = 0
                For i As Integer = 1 To count
                    length = length * 256 + der(position)
                    position += 1
                Next
            ElseIf length >= &H80 Then
                Throw New IO.InvalidDataException("Unsupported DER length.")
            End If
            If length < 0 OrElse position + length > last Then Throw New IO.InvalidDataException("Truncated DER data.")
            result.Add({tag, position, length})
            position += length
        End While
        Return result
    End Function

    Private Shared Function Content(ByVal der() As Byte, ByVal element As Integer()) As Byte()
        Dim result(element(2) - 1) As Byte
        Array.Copy(der, element(1), result, 0, element(2))
        Return result
    End Function

End Class
End Namespace
