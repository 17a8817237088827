Namespace Global.DordaFen
''' <summary>
''' A compliance device's signing certificate and EC private key (both DER) for one signing run.
''' Dispose wipes the private key from memory.
''' </summary>
Friend NotInheritable Class NbrDeviceSigningMaterial
    Implements IDisposable

    Friend ReadOnly DeviceID As Guid
    Friend ReadOnly CertificateDer As Byte()
    Friend ReadOnly PrivateKeyDer As Byte()
    ''' <summary>Lowercase hex SHA-256 of CertificateDer, the form NbrSdk compares.</summary>
    Friend ReadOnly CertificateSha256 As String

    Friend Sub New(ByVal deviceId As Guid, ByVal certificateDer As Byte(), ByVal privateKeyDer As Byte())
        Me.DeviceID = deviceId
        Me.CertificateDer = certificateDer
        Me.PrivateKeyDer = privateKeyDer
        Me.CertificateSha256 = NbrSdk.Sha256(certificateDer)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Array.Clear(PrivateKeyDer, 0, PrivateKeyDer.Length)
    End Sub
End Class
End Namespace
