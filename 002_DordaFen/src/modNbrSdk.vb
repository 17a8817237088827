' Drives the SDK command-line executable to generate a device CSR and key, sign simplified invoice
' drafts and validate invoices, and cross-checks everything the tool returns. Each operation
' creates its own GUID-named subfolder under the scratch root, writes its inputs there, runs the
' tool through Run with TEMP and TMP pointed at a shared sdk-runtime folder, and deletes the
' subfolder in a Finally block. Both signing paths, with the sample pair or with a company device
' pair, go through SignDraft and then ValidateSignedDraft. ValidateSignedDraft checks the embedded
' certificate and the unchanged business content before calling Validate. Validate fills an empty
' standard-invoice digest, parses the tool's text report, builds the API request and checks its
' hash, UUID and embedded bytes against the local XML.
Imports System.IO
Imports System.Linq
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web.Script.Serialization
Imports System.Xml.Linq

Namespace Global.DordaFen

''' <summary>Local SDK validation result.</summary>
Friend NotInheritable Class NbrSdkResult
    ''' <summary>
    ''' Final validated bytes: in Validate, a clone of the possibly digest-filled XML rather than
    ''' the caller's array.
    ''' </summary>
    Friend Xml As Byte()
    ''' <summary>
    ''' Lowercase hex SHA-256 of Xml; Validate compares it with the hash of the invoice embedded in
    ''' the API request.
    ''' </summary>
    Friend FileSha256 As String
    ''' <summary>
    ''' Base64 canonical hash taken from the tool's generateHash output; Validate requires it to
    ''' decode to 32 bytes.
    ''' </summary>
    Friend InvoiceHash As String
    ''' <summary>
    ''' JSON from the invoiceRequest command, re-serialized after its invoiceHash is overwritten
    ''' with InvoiceHash.
    ''' </summary>
    Friend ApiRequest As String
    ''' <summary>
    ''' Combined stdout and stderr of the tool runs, plus any prefix line added by the signing
    ''' methods.
    ''' </summary>
    Friend Report As String
    ''' <summary>
    ''' Result of IsSuccessReport; when False, Validate returns early and ApiRequest and InvoiceHash
    ''' stay Nothing.
    ''' </summary>
    Friend Passed As Boolean
    ''' <summary>
    ''' Set to True only by SignAndValidateSandboxSample.
    ''' </summary>
    Friend SandboxSampleSigned As Boolean
    ''' <summary>
    ''' Hash of the draft bytes before signing, set by ValidateSignedDraft.
    ''' </summary>
    Friend UnsignedDraftSha256 As String
    ''' <summary>
    ''' Set only by SignAndValidateDevice, to the hash of the DER certificate.
    ''' </summary>
    Friend DeviceCertificateSha256 As String
End Class

''' <summary>Thin wrapper around the supplied .NET SDK command-line tool.</summary>
Friend NotInheritable Class NbrSdk
    ''' <summary>
    ''' Hex SHA-256 of the decoded sample certificate; the sample path requires this value and the
    ''' device path rejects it.
    ''' </summary>
    Friend Const SampleCertificateSha256 As String = "6fb39dae801bc2b07c4066e12b0fad9fbaa48c69189cd6d3c146f85962bd1059"
    ''' <summary>
    ''' Matching hash for the sample private key, used the same two ways.
    ''' </summary>
    Private Const SampleKeySha256 As String = "40b04f2b88ba116218af9a4211359dbf6f066bc1d54ab612ca23e693f86df81b"
    Private ReadOnly sdkRoot As String
    Private ReadOnly scratchRoot As String

    ''' <summary>
    ''' Both paths are made absolute, so quoted arguments and working directories do not depend on
    ''' the current directory.
    ''' </summary>
    Friend Sub New(root As String, scratch As String)
        sdkRoot = Path.GetFullPath(root)
        scratchRoot = Path.GetFullPath(scratch)
        If Not File.Exists(Path.Combine(sdkRoot, "Lib\win-x64\e-invoice-net.exe")) OrElse
           Not Directory.Exists(Path.Combine(sdkRoot, "Data\Schemas")) Then
            Throw New DirectoryNotFoundException("Select the extracted NBR .NET SDK folder containing Lib and Data.")
        End If
        ' CreateDirectory does nothing for folders that already exist, so repeated construction on
        ' one scratch root works.
        Directory.CreateDirectory(scratchRoot)
        Directory.CreateDirectory(Path.Combine(scratchRoot, "sdk-runtime"))
    End Sub

    ''' <summary>
    ''' Returns lowercase hex without dashes: a 32-byte digest becomes 64 characters, the same
    ''' format as the two constants.
    ''' </summary>
    Friend Shared Function Sha256(bytes As Byte()) As String
        Using hash As SHA256 = System.Security.Cryptography.SHA256.Create()
            Return BitConverter.ToString(hash.ComputeHash(bytes)).Replace("-", "").ToLowerInvariant()
        End Using
    End Function

    ''' <summary>Generate the NBR CSR and local EC secp256k1 private key with the bundled SDK.</summary>
    ''' <returns>Normalized CSR PEM and private key PEM.</returns>
    Friend Function GenerateDeviceCsr(data As NbrOnboardingData) As String()
        data.ValidateIdentity()
        ' The "N" GUID format is 32 hex digits without dashes, so each call gets a distinct folder
        ' and the fixed file names below never collide.
        Dim folder As String = Path.Combine(scratchRoot, "csr-" & Guid.NewGuid().ToString("N"))
        NbrConfiguration.EnsurePrivateFolder(folder)
        Try
            Dim properties As String = data.CsrProperties()
            Dim propertiesPath As String = Path.Combine(folder, "csr.properties")
            Dim csrPath As String = Path.Combine(folder, "device.csr")
            Dim keyPath As String = Path.Combine(folder, "device.key")
            ' UTF-8 without a byte-order mark, so no BOM is written ahead of the first property.
            File.WriteAllText(propertiesPath, properties, New UTF8Encoding(False))
            Try
                ' The tool writes the key and CSR to the given paths. Run throws on a non-zero
                ' exit or a timeout, and the Catch replaces either with a generic message.
                Run("csr -csrConfig " & Quote(propertiesPath) & " -privateKey " & Quote(keyPath) & " -generatedCsr " & Quote(csrPath) & " -pem", folder)
            Catch ex As Exception
                Throw New InvalidOperationException("The SDK could not generate this sandbox CSR. Check the SDK installation and device fields.")
            End Try
            ' A zero exit code is not taken as proof on its own; both output files must exist.
            If Not File.Exists(keyPath) OrElse Not File.Exists(csrPath) Then
                Throw New InvalidOperationException("The SDK did not generate both the CSR and private key.")
            End If
            ' Each file is capped at 64 KiB before it is read into memory.
            If New FileInfo(keyPath).Length > 65536 OrElse New FileInfo(csrPath).Length > 65536 Then
                Throw New InvalidDataException("Unexpected SDK key/CSR size.")
            End If
            ' The pair is checked before it is returned; index 0 holds the CSR and index 1 the
            ' private key.
            Dim csr As String = NbrCredentials.NormalizeCsr(File.ReadAllText(csrPath, Encoding.UTF8))
            Dim privateKey As String = File.ReadAllText(keyPath, Encoding.UTF8)
            NbrCredentials.CheckGeneratedPair(csr, privateKey)
            Return {csr, privateKey}
        Finally
            ' Removes the folder, and with it the private key file, on both the success and
            ' failure paths.
            Directory.Delete(folder, True)
        End Try
    End Function

    ''' <summary>Quote a simple SDK file path.</summary>
    Private Shared Function Quote(value As String) As String
        ' Quotes and line breaks would end the quoted argument early. A trailing backslash would
        ' escape the closing quote under Windows argument parsing, so "C:\x\" would run into the
        ' next argument.
        If value.IndexOfAny(New Char() {ControlChars.Quote, ControlChars.Cr, ControlChars.Lf}) >= 0 OrElse value.EndsWith("\", StringComparison.Ordinal) Then
            Throw New ArgumentException("Invalid SDK file path.")
        End If
        Return """" & value & """"
    End Function

    ''' <summary>
    ''' Runs the executable in workFolder and returns stdout and stderr joined by a newline.
    ''' </summary>
    Private Function Run(arguments As String, workFolder As String) As String
        Using process As New Process()
            process.StartInfo = New ProcessStartInfo(Path.Combine(sdkRoot, "Lib\win-x64\e-invoice-net.exe"), arguments) With {
                .UseShellExecute = False,
                .CreateNoWindow = True,
                .WorkingDirectory = workFolder,
                .RedirectStandardOutput = True,
                .RedirectStandardError = True
            }
            ' Keeps the tool's temporary files inside the scratch root instead of the user's temp
            ' folder.
            process.StartInfo.EnvironmentVariables("TEMP") = Path.Combine(scratchRoot, "sdk-runtime")
            process.StartInfo.EnvironmentVariables("TMP") = Path.Combine(scratchRoot, "sdk-runtime")
            process.Start()
            ' Both pipes are drained asynchronously before waiting, because a child that fills one
            ' unread pipe buffer would block and never exit.
            Dim output As Task(Of String) = process.StandardOutput.ReadToEndAsync()
            Dim errors As Task(Of String) = process.StandardError.ReadToEndAsync()
            ' Sixty-second limit; on expiry the process is killed and given up to 5 seconds to end
            ' before the timeout is raised.
            If Not process.WaitForExit(60000) Then
                process.Kill()
                process.WaitForExit(5000)
                Throw New TimeoutException("The NBR SDK exceeded 60 seconds. The invoice has not been submitted.")
            End If
            ' A timed WaitForExit can return before redirected output is fully read, so both read
            ' tasks are awaited here.
            Task.WaitAll(output, errors)
            Dim text As String = output.Result & Environment.NewLine & errors.Result
            ' A non-zero exit code raises an error whose message includes the full tool output.
            If process.ExitCode <> 0 Then
                Throw New InvalidOperationException("NBR SDK process failed (exit " & process.ExitCode.ToString() & ")." & Environment.NewLine & text)
            End If
            Return text
        End Using
    End Function

    ''' <summary>Read a saved draft and require a simplified invoice type.</summary>
    Private Shared Function ReadSimplifiedDraft(xml As Byte()) As XDocument
        Dim document As XDocument = NbrXml.ReadSafe(xml)
        Dim type As XElement = document.Root.Element(NbrXml.Basic + "InvoiceTypeCode")
        ' The name attribute must be "02" followed by exactly eight 0 or 1 characters. For
        ' example, "0200000000" passes, while "0100000000" and "02000000" fail. A missing
        ' attribute counts as "" and fails.
        If type Is Nothing OrElse Not Regex.IsMatch(If(CStr(type.Attribute("name")), ""), "\A02[01]{8}\z") Then
            Throw New InvalidDataException("Select a saved simplified invoice before signing.")
        End If
        Return document
    End Function

    ''' <summary>
    ''' Signs with the demonstration certificate and key bundled in the SDK folder, then validates
    ''' the result.
    ''' </summary>
    Friend Function SignAndValidateSandboxSample(xml As Byte()) As NbrSdkResult
        Dim draft As XDocument = ReadSimplifiedDraft(xml)
        Dim certificate As String = Path.Combine(sdkRoot, "Data\Certificates\cert.pem")
        Dim key As String = Path.Combine(sdkRoot, "Data\Certificates\ec-secp256k1-priv-key.pem")
        If Not File.Exists(certificate) OrElse Not File.Exists(key) Then
            Throw New FileNotFoundException("Select the original extracted NBR +114 SDK folder with its sample certificate and private key.")
        End If
        Dim folder As String = Path.Combine(scratchRoot, "sign-" & Guid.NewGuid().ToString("N"))
        NbrConfiguration.EnsurePrivateFolder(folder)
        Try
            ' Both files stay open with read-only sharing, so they cannot be rewritten between the
            ' hash check and the signing run.
            Using certificateLock As New FileStream(certificate, FileMode.Open, FileAccess.Read, FileShare.Read),
                  keyLock As New FileStream(key, FileMode.Open, FileAccess.Read, FileShare.Read)
                CheckSampleCredential(certificateLock, SampleCertificateSha256)
                CheckSampleCredential(keyLock, SampleKeySha256)
                ' The original bytes are signed, while the parsed draft is kept for the
                ' business-content comparison.
                Dim signedXml As Byte() = SignDraft(xml, certificate, key, folder)
                ' The expected certificate is the sample constant, so the signed output must embed
                ' exactly the sample certificate.
                Dim result As NbrSdkResult = ValidateSignedDraft(xml, draft, signedXml, certificate, SampleCertificateSha256)
                result.SandboxSampleSigned = True
                result.Report = "Local NBR SDK sample signature (practice only)." & Environment.NewLine & result.Report
                Return result
            End Using
        Finally
            Directory.Delete(folder, True)
        End Try
    End Function

    ''' <summary>Sign and validate using the company's device certificate and private key.</summary>
    Friend Function SignAndValidateDevice(xml As Byte(), certificateDer As Byte(), privateKeyDer As Byte()) As NbrSdkResult
        Dim draft As XDocument = ReadSimplifiedDraft(xml)
        ' Each DER blob must be between 1 and 65536 bytes.
        If certificateDer Is Nothing OrElse certificateDer.Length = 0 OrElse certificateDer.Length > 65536 OrElse
           privateKeyDer Is Nothing OrElse privateKeyDer.Length = 0 OrElse privateKeyDer.Length > 65536 Then
            Throw New InvalidDataException("The device signing certificate and EC private key are required.")
        End If
        Dim certificateHash As String = Sha256(certificateDer)
        ' Rejects the sample pair by comparing against the same two constants the practice path
        ' requires.
        If certificateHash = SampleCertificateSha256 OrElse Sha256(privateKeyDer) = SampleKeySha256 Then
            Throw New InvalidDataException("Connect the company's own device certificate and private key for compliance testing.")
        End If

        ' Picks the supplier CompanyID under the PartyTaxScheme whose TaxScheme ID is "VAT".
        ' Single throws unless exactly one such ID exists, and the ID is then checked against the
        ' certificate.
        Dim companyCrn As String = draft.Root.Elements(NbrXml.Aggregate + "AccountingSupplierParty").Elements(NbrXml.Aggregate + "Party").Elements(NbrXml.Aggregate + "PartyTaxScheme").
            Where(Function(scheme) scheme.Element(NbrXml.Aggregate + "TaxScheme")?.Element(NbrXml.Basic + "ID")?.Value = "VAT").
            Elements(NbrXml.Basic + "CompanyID").
            Select(Function(id) id.Value).
            Single()
        Dim certificateX509 As String = Convert.ToBase64String(certificateDer)
        NbrCredentials.CheckDevice(certificateX509, companyCrn)
        Dim folder As String = Path.Combine(scratchRoot, "device-sign-" & Guid.NewGuid().ToString("N"))
        NbrConfiguration.EnsurePrivateFolder(folder)
        Try
            Dim certificatePath As String = Path.Combine(folder, "device.crt")
            Dim keyPath As String = Path.Combine(folder, "device.key")
            ' The certificate is written as one line of base64 DER, with no PEM header lines.
            File.WriteAllText(certificatePath, certificateX509, Encoding.ASCII)
            Dim signedXml As Byte()
            Try
                ' CreateNew fails if a key file already exists, and FileShare.None blocks other
                ' openers while the key is streamed out as base64.
                Using stream As New FileStream(keyPath, FileMode.CreateNew, FileAccess.Write, FileShare.None)
                    Using encoder As New ToBase64Transform(),
                          encoded As New CryptoStream(stream, encoder, CryptoStreamMode.Write)
                        encoded.Write(privateKeyDer, 0, privateKeyDer.Length)
                        ' Emits the last partial group with padding. For example, a 121-byte key
                        ' is 40 full 3-byte groups plus 1 byte, and that byte appears only now, as
                        ' 4 characters ending "==".
                        encoded.FlushFinalBlock()
                    End Using
                End Using
                signedXml = SignDraft(xml, certificatePath, keyPath, folder)
            Finally
                ' The key file is deleted as soon as signing ends, whatever the outcome;
                ' validation needs only the certificate.
                File.Delete(keyPath)
            End Try
            ' The certificate file still exists here, so Validate can pass it to the tool.
            Dim result As NbrSdkResult = ValidateSignedDraft(xml, draft, signedXml, certificatePath, certificateHash)
            result.DeviceCertificateSha256 = certificateHash
            result.Report = "Signed with the company device certificate for NBR sandbox compliance." & Environment.NewLine & result.Report
            Return result
        Finally
            Directory.Delete(folder, True)
        End Try
    End Function

    Private Function SignDraft(xml As Byte(), certificatePath As String, keyPath As String, workFolder As String) As Byte()
        Dim draftPath As String = Path.Combine(workFolder, "draft.xml")
        Dim signedPath As String = Path.Combine(workFolder, "signed.xml")
        File.WriteAllBytes(draftPath, xml)
        Try
            Run("sign -invoice " & Quote(draftPath) & " -signedInvoice " & Quote(signedPath) & " -certificate " & Quote(certificatePath) & " -privateKey " & Quote(keyPath), workFolder)
        Catch ex As InvalidOperationException
            Throw New InvalidOperationException("The NBR SDK could not sign the invoice. Check the SDK installation and the device certificate/key pair.")
        End Try
        Dim info As New FileInfo(signedPath)
        ' Accepts between 1 and 20,000,000 bytes, the same figure as MaxJsonLength in Validate.
        If Not info.Exists OrElse info.Length = 0 OrElse info.Length > 20000000 Then
            Throw New InvalidDataException("The SDK did not produce a usable signed invoice. Check the signing certificate and private key.")
        End If
        Return File.ReadAllBytes(signedPath)
    End Function

    ''' <summary>
    ''' Single requires exactly one ds:Signature in the document and exactly one X509Certificate
    ''' under its KeyInfo/X509Data. The result is the hex hash of the decoded DER, comparable with
    ''' Sha256(certificateDer).
    ''' </summary>
    Friend Shared Function EmbeddedCertificateSha256(signed As XDocument) As String
        Dim ds As XNamespace = "http://www.w3.org/2000/09/xmldsig#"
        Dim certificate As XElement = signed.Descendants(ds + "Signature").Single().
            Elements(ds + "KeyInfo").Elements(ds + "X509Data").Elements(ds + "X509Certificate").Single()
        Return Sha256(Convert.FromBase64String(certificate.Value))
    End Function

    Private Function ValidateSignedDraft(xml As Byte(), draft As XDocument, signedBytes As Byte(), certificatePath As String,
                                         expectedCertificate As String) As NbrSdkResult
        Dim signed As XDocument = NbrXml.ReadSafe(signedBytes)
        If EmbeddedCertificateSha256(signed) <> expectedCertificate Then
            Throw New InvalidDataException("The certificate in the signed invoice differs from the selected signing certificate.")
        End If
        ' Strips the signer's additions from the signed copy only, then requires both element
        ' trees to be identical.
        If Not XNode.DeepEquals(BusinessContent(draft, False), BusinessContent(signed, True)) Then
            Throw New InvalidDataException("The SDK changed the invoice business content while signing.")
        End If
        ' Validate receives the signed bytes, while UnsignedDraftSha256 records the draft that was
        ' passed in.
        Dim result As NbrSdkResult = Validate(signedBytes, certificatePath)
        result.UnsignedDraftSha256 = Sha256(xml)
        Return result
    End Function

    ''' <summary>
    ''' The reader is created with leaveOpen True, so the caller's lock on the stream stays held.
    ''' </summary>
    Private Shared Sub CheckSampleCredential(stream As FileStream, expectedHash As String)
        If stream.Length > 65536 Then
            Throw New InvalidDataException("Unexpected SDK sample credential size.")
        End If
        Using reader As New StreamReader(stream, Encoding.ASCII, True, 1024, True)
            ' The whole file text is decoded as base64, and the decoded bytes are cleared after
            ' hashing, even when the check fails.
            Dim bytes As Byte() = Convert.FromBase64String(reader.ReadToEnd())
            Try
                If Sha256(bytes) <> expectedHash Then
                    Throw New InvalidDataException("For local practice, select an untouched NBR +114 SDK sample folder. The configured signing files differ from its demonstration pair.")
                End If
            Finally
                Array.Clear(bytes, 0, bytes.Length)
            End Try
        End Using
    End Sub

    Private Shared Function BusinessContent(document As XDocument, signed As Boolean) As XElement
        ' The copy constructor duplicates the root, so the removals below leave the caller's
        ' document untouched.
        Dim content As New XElement(document.Root)
        If signed Then
            Dim extensions As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2"
            ' Each signing addition must occur exactly once, or Single throws; the QR reference is
            ' the one whose cbc:ID is "QR".
            content.Elements(extensions + "UBLExtensions").Single().Remove()
            content.Elements(NbrXml.Aggregate + "Signature").Single().Remove()
            content.Elements(NbrXml.Aggregate + "AdditionalDocumentReference").
                Single(Function(ref) ref.Element(NbrXml.Basic + "ID")?.Value = "QR").Remove()
        End If
        ' Dropping namespace declarations makes prefix differences irrelevant; element names still
        ' compare by namespace URI.
        content.DescendantsAndSelf().Attributes().Where(Function(a) a.IsNamespaceDeclaration).Remove()
        ' Whitespace-only text beside child elements is only indentation, so it is dropped; text
        ' of leaf elements is kept.
        content.DescendantNodes().OfType(Of XText)().Where(Function(text) text.Parent.HasElements AndAlso
                                                              String.IsNullOrWhiteSpace(text.Value)).Remove()
        Return content
    End Function

    ''' <summary>Validate prepared invoice bytes. For a standard invoice an empty invoiceSignedData digest is
    ''' filled with the canonical hash first.</summary>
    Friend Function Validate(xml As Byte(), Optional certificatePath As String = "") As NbrSdkResult
        Dim folder As String = Path.Combine(scratchRoot, "sdk-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Try
            Dim invoicePath As String = Path.Combine(folder, "invoice.xml")
            File.WriteAllBytes(invoicePath, xml)
            Dim draftDocument As XDocument = NbrXml.ReadSafe(xml)
            Dim invoiceTypeCode As XElement = draftDocument.Root.Element(NbrXml.Basic + "InvoiceTypeCode")
            ' A name starting with "01" marks a standard invoice.
            Dim standardInvoice As Boolean = CStr(invoiceTypeCode.Attribute("name")).StartsWith("01", StringComparison.Ordinal)
            Dim invoiceDigest As XElement = NbrXml.InvoiceDigest(draftDocument)
            If standardInvoice Then
                If invoiceDigest Is Nothing Then Throw New InvalidDataException("The standard invoice is missing its invoiceSignedData digest element.")
                ' Only an empty digest is filled; a non-empty digest is kept and compared with the
                ' canonical hash later.
                If invoiceDigest.Value = "" Then
                    ' The hash is computed from the file with the digest still empty, then the
                    ' document is re-serialized and the file rewritten, so every later step sees
                    ' the filled version.
                    invoiceDigest.Value = CanonicalHash(invoicePath, folder)
                    xml = NbrXml.Serialize(draftDocument)
                    File.WriteAllBytes(invoicePath, xml)
                End If
            End If

            Dim validateArguments As String = "validate -invoice " & Quote(invoicePath)
            If certificatePath <> "" Then validateArguments &= " -certificate " & Quote(Path.GetFullPath(certificatePath))
            ' The clone decouples Xml from the local variable, and FileSha256 is the hash of these
            ' same bytes.
            Dim result As New NbrSdkResult With {.Xml = CType(xml.Clone(), Byte()), .FileSha256 = Sha256(xml)}
            ' The invoice stays open with read-only sharing across the validate, invoiceRequest
            ' and generateHash runs.
            Using invoice As New FileStream(invoicePath, FileMode.Open, FileAccess.Read, FileShare.Read)
                result.Report = Run(validateArguments, folder)
                Dim standardSignatureOk As Boolean = True
                ' For a standard invoice, the QR and signature lines are required only if a
                ' non-blank SignatureValue exists; every other invoice requires them.
                If standardInvoice Then
                    Dim signatureElements As IEnumerable(Of XElement) = draftDocument.Descendants(XName.Get("SignatureValue", "http://www.w3.org/2000/09/xmldsig#"))
                    standardSignatureOk = signatureElements.Any(Function(value) value.Value.Trim() <> "")
                End If
                result.Passed = IsSuccessReport(result.Report, standardSignatureOk)
                ' The Finally block still deletes the folder on this early return.
                If Not result.Passed Then Return result

                Dim requestPath As String = Path.Combine(folder, "request.json")
                result.Report &= Environment.NewLine & Run("invoiceRequest -invoice " & Quote(invoicePath) & " -apiRequest " & Quote(requestPath), folder)
                If Not File.Exists(requestPath) Then Throw New InvalidOperationException("The SDK did not produce an API request.")
                result.ApiRequest = File.ReadAllText(requestPath, Encoding.UTF8)
                ' MaxJsonLength is raised to 20,000,000 characters so a request carrying a large
                ' base64 invoice still parses.
                Dim request As Dictionary(Of String, Object) = (New JavaScriptSerializer With {.MaxJsonLength = 20000000}).Deserialize(Of Dictionary(Of String, Object))(result.ApiRequest)
                result.InvoiceHash = CanonicalHash(invoicePath, folder)
                ' The digest in the parsed document must equal the hash of the final file on disk.
                If invoiceDigest Is Nothing OrElse invoiceDigest.Value <> result.InvoiceHash Then
                    Throw New InvalidDataException("The embedded invoice digest differs from the SDK hash of the final XML.")
                End If
                Dim requestHash As String = Convert.ToString(request("invoiceHash"))
                ' A standard invoice may leave the request hash empty, and it is filled below. Any
                ' other invoice must match exactly, so an empty hash on a simplified invoice
                ' fails.
                If (Not standardInvoice OrElse requestHash <> "") AndAlso requestHash <> result.InvoiceHash Then
                    Throw New InvalidDataException("SDK request and generated invoice hashes differ.")
                End If
                request("invoiceHash") = result.InvoiceHash
                result.ApiRequest = (New JavaScriptSerializer With {.MaxJsonLength = 20000000}).Serialize(request)
                ' The regex in CanonicalHash already forces 43 characters plus "=", which is 44
                ' characters; decoding confirms the 32 bytes.
                If Convert.FromBase64String(result.InvoiceHash).Length <> 32 Then
                    Throw New InvalidDataException("The SDK invoice hash is not SHA-256.")
                End If
                Dim uuid As String = draftDocument.Root.Element(NbrXml.Basic + "UUID").Value
                ' Both values are parsed as GUIDs, so differences in letter case or hyphen format
                ' do not matter.
                If Not Guid.Parse(Convert.ToString(request("uuid"))).Equals(Guid.Parse(uuid)) Then
                    Throw New InvalidDataException("The SDK request UUID does not match the invoice.")
                End If
                ' The request's invoice field must decode to exactly the bytes in result.Xml.
                If Sha256(Convert.FromBase64String(Convert.ToString(request("invoice")))) <> result.FileSha256 Then
                    Throw New InvalidDataException("The SDK request contains different XML bytes.")
                End If
            End Using
            Return result
        Finally
            Directory.Delete(folder, True)
        End Try
    End Function

    Private Function CanonicalHash(invoicePath As String, workFolder As String) As String
        Dim output As String = Run("generateHash -invoice " & Quote(invoicePath), workFolder)
        ' In multiline mode each line is matched against "*** Invoice Hash =" followed by 43
        ' base64 characters and "="; exactly one match is accepted.
        Dim matches As MatchCollection = Regex.Matches(output, "(?m)^\*\*\* Invoice Hash =\s*([A-Za-z0-9+/]{43}=)\s*$")
        If matches.Count <> 1 Then Throw New InvalidDataException("The SDK did not return exactly one canonical invoice hash.")
        Return matches(0).Groups(1).Value
    End Function

    ''' <summary>
    ''' Requires the four stage lines, no failure marker or unhandled exception anywhere in any
    ''' letter case, and, when requested, the QR and signature success lines. A report containing
    ''' "[FAILED]" fails even if every success line is present.
    ''' </summary>
    Friend Shared Function IsSuccessReport(report As String, Optional requireSignature As Boolean = False) As Boolean
        Return Regex.IsMatch(report, "(?m)^Validate XSD \[Success\]\s*$") AndAlso
               Regex.IsMatch(report, "(?m)^Validate EN Schematrons \[Success\]\s*$") AndAlso
               Regex.IsMatch(report, "(?m)^Validate BH Schematrons \[Success\]\s*$") AndAlso
               Regex.IsMatch(report, "(?m)^Overall status \[Success\]\s*$") AndAlso
               Not Regex.IsMatch(report, "(?i)\[(?:failed|failure|error)\]|Unhandled exception") AndAlso
               (Not requireSignature OrElse
                (Regex.IsMatch(report, "(?m)^Validate QR Code \[Success\]\s*$") AndAlso
                 Regex.IsMatch(report, "(?m)^Validate EInvoice Signature \[Success\]\s*$")))
    End Function

End Class
End Namespace
