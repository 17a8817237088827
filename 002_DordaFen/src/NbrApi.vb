' Builds requests for the NBR e-invoice sandbox API, sends them, and turns the JSON replies into
' checked results. Onboarding goes through OnboardAsync, which builds the body with
' OnboardingRequestJson and sends it to devices/ plus the operation. Invoice submission goes
' through InvoiceAsync to invoices/ plus the operation. Both end in SendAsync, which does all HTTP
' here and returns an NbrApiReply holding the status code and body text. Callers then pass that
' reply to IssuedSandboxCredentials, OnboardingFailureSummary or InterpretInvoiceReply; these keep
' no state and either throw or write the outcome back onto the reply.
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web.Script.Serialization
Imports System.Threading.Tasks
Imports System.Xml.Linq

Namespace Global.DordaFen
Friend NotInheritable Class NbrApi

    ''' <summary>
    ''' Every request path in SendAsync is appended to this base, so it must keep its trailing
    ''' slash.
    ''' </summary>
    Friend Const SandboxBase As String = "https://apigw.e-invoice.gov.bh/v1/sandbox/"

    ''' <summary>
    ''' Builds the JSON body for OnboardAsync. Compliance and renew send a Base64-encoded PEM CSR
    ''' and need an OTP, production sends the earlier compliance request ID, and any other operation
    ''' throws ArgumentException.
    ''' </summary>
    Friend Shared Function OnboardingRequestJson(operation As String, csrOrRequestId As String, otp As String) As String
        Dim payload As New Dictionary(Of String, Object)()
        Select Case operation
            Case "compliance", "renew"
                ' The OTP must be exactly six ASCII digits; \A and \z reject leading or trailing
                ' text, including a newline.
                If Not Regex.IsMatch(otp, "\A[0-9]{6}\z") Then
                    Throw New InvalidOperationException("Enter the six-digit OTP for this environment.")
                End If
                Dim normalizedCsr = NbrCredentials.NormalizeCsr(csrOrRequestId)
                Dim csr As New StringBuilder("-----BEGIN CERTIFICATE REQUEST-----" & vbCrLf)
                ' Rewraps the normalized CSR body at 64 characters per line with CRLF endings. For
                ' a 150-character body the offsets are 0, 64 and 128, and the last line takes
                ' Min(64, 150 - 128) = 22 characters.
                For offset = 0 To normalizedCsr.Length - 1 Step 64
                    csr.Append(normalizedCsr.Substring(offset, Math.Min(64, normalizedCsr.Length - offset))).Append(vbCrLf)
                Next
                csr.Append("-----END CERTIFICATE REQUEST-----").Append(vbCrLf)
                ' The whole PEM text, header and footer lines included, is Base64-encoded again as
                ' UTF-8 to form the csr value.
                payload.Add("csr", Convert.ToBase64String(Encoding.UTF8.GetBytes(csr.ToString())))
            Case "production"
                If String.IsNullOrWhiteSpace(csrOrRequestId) Then
                    Throw New InvalidOperationException("The compliance request ID is required.")
                End If
                ' Only emptiness is checked here; the ID is sent as the caller gave it.
                payload.Add("compliance_request_id", csrOrRequestId)
            Case Else
                Throw New ArgumentException("Unsupported onboarding operation.")
        End Select
        Return (New JavaScriptSerializer()).Serialize(payload)
    End Function

    ' NBR returns a structured `errorName` code alongside the HTTP status on failure. Surface that code
    ' in the log alongside the status so the NBR Error Guide can be followed without exposing the
    ' uncontrolled narrative (or signed validation reports) that accompany the failure.
    Friend Shared Function OnboardingFailureSummary(reply As NbrApiReply) As String
        ' A status of 0 or less means no HTTP status was recorded. For example, a 400 reply whose
        ' errorName is Invalid-CSR yields "HTTP 400 — Invalid-CSR".
        Dim summary As String = If(reply.HttpStatus > 0, "HTTP " & reply.HttpStatus.ToString(Globalization.CultureInfo.InvariantCulture), "No HTTP response")
        Try
            ' Parse errors from a non-JSON or empty body are swallowed below, so the status-only
            ' summary is still returned.
            Dim doc = (New JavaScriptSerializer() With {.MaxJsonLength = 20000000}).Deserialize(Of Dictionary(Of String, Object))(reply.Body)
            If Not doc Is Nothing AndAlso doc.ContainsKey("errorName") Then
                Dim s = TryCast(doc("errorName"), String)
                ' The code is appended only if it is 1 to 80 letters, digits, underscores, dots or
                ' hyphens; anything else is left out of the log.
                If Not s Is Nothing AndAlso Regex.IsMatch(s, "\A[A-Za-z0-9_.-]{1,80}\z") Then summary &= " — " & s
            End If
        Catch
        End Try
        Return summary
    End Function

    ''' <summary>
    ''' Checks an onboarding reply and pulls out the request ID, token and secret. Each check throws
    ''' InvalidDataException, so a returned dictionary has passed all of them.
    ''' </summary>
    Friend Shared Function IssuedSandboxCredentials(reply As NbrApiReply) As Dictionary(Of String, String)
        If reply.HttpStatus < 200 OrElse reply.HttpStatus >= 300 Then
            Throw New InvalidDataException("NBR did not return a successful credential response.")
        End If
        Dim doc = (New JavaScriptSerializer() With {.MaxJsonLength = 20000000}).Deserialize(Of Dictionary(Of String, Object))(reply.Body)
        If doc Is Nothing Then Throw New InvalidDataException("Empty credential response.")
        ' All five keys must be present, even when their values are null.
        For Each key In {"requestID", "dispositionMessage", "binarySecurityToken", "secret", "errors"}
            If Not doc.ContainsKey(key) Then Throw New InvalidDataException("The credential response is missing a required field.")
        Next
        Dim disposition = Convert.ToString(doc("dispositionMessage"))
        ' Only these two exact disposition strings count as issuance; the comparison is
        ' case-sensitive.
        If disposition <> "ISSUED" AndAlso disposition <> "Validations have passed and a dummy PCSID has been successfully generated" Then
            Throw New InvalidDataException("NBR has not confirmed credential issuance.")
        End If
        ' A null errors value is accepted. A non-null value must be a JSON array, which the
        ' serializer returns as Object() or ArrayList, and it must be empty.
        Dim errors = doc("errors")
        If Not errors Is Nothing Then
            If Not TypeOf errors Is Object() AndAlso Not TypeOf errors Is ArrayList Then
                Throw New InvalidDataException("Unrecognized credential error list.")
            End If
            If CType(errors, ICollection).Count <> 0 Then Throw New InvalidDataException("NBR returned errors for this credential request.")
        End If
        Dim rawRequestId = Convert.ToString(doc("requestID"), Globalization.CultureInfo.InvariantCulture)
        Dim requestIdNumber As Long
        ' NumberStyles.None accepts only digits, so a sign, spaces or decimal point fail. "0012"
        ' parses to 12 and passes, and the raw text "0012" is what gets returned.
        If Not Long.TryParse(rawRequestId, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, requestIdNumber) OrElse requestIdNumber <= 0 Then
            Throw New InvalidDataException("Invalid NBR credential request ID.")
        End If
        Dim token = TryCast(doc("binarySecurityToken"), String)
        Dim secret = TryCast(doc("secret"), String)
        ' TryCast turns a non-string token or secret into Nothing before the shared credential
        ' check sees it.
        NbrCredentials.CheckSandboxAuthorization(token, secret)
        Return New Dictionary(Of String, String) From {{"RequestID", rawRequestId}, {"Token", token}, {"Secret", secret}}
    End Function

    ''' <summary>
    ''' Sets reply.Outcome to Unknown, Rejected, Compliant, Reported or ClearedUnverified. Anything
    ''' short of a fully consistent body stays Unknown. Clearance success also requires the returned
    ''' signed invoice to carry the submitted UUID.
    ''' </summary>
    Friend Shared Sub InterpretInvoiceReply(reply As NbrApiReply, operation As String, expectedUuid As Guid)
        If operation <> "clearance" AndAlso operation <> "reporting" AndAlso operation <> "compliance" Then
            Throw New ArgumentException("Unsupported invoice operation.")
        End If
        ' Resetting first means every early Exit Sub below leaves Outcome as Unknown with no XML,
        ' QR code or message.
        reply.Outcome = "Unknown"
        reply.ReturnedXml = Nothing
        reply.QRCode = Nothing
        reply.Message = Nothing
        Try
            Dim serializer = New JavaScriptSerializer With {.MaxJsonLength = 20000000}
            Dim doc = serializer.Deserialize(Of Dictionary(Of String, Object))(reply.Body)
            If doc Is Nothing Then Exit Sub
            ' A body that carries both spellings of the validation result is ambiguous and stays unknown.
            If doc.ContainsKey("validationResults") AndAlso doc.ContainsKey("ValidationResult") Then Exit Sub
            Dim result As Dictionary(Of String, Object) = Nothing
            For Each resultKey In {"validationResults", "ValidationResult"}
                If doc.ContainsKey(resultKey) Then result = TryCast(doc(resultKey), Dictionary(Of String, Object))
            Next
            If result Is Nothing OrElse Not result.ContainsKey("status") Then Exit Sub
            Dim status As String = Convert.ToString(result("status"))
            ' The error list must be present as a list; otherwise the response is treated as unknown.
            Dim rawDetails As Object = Nothing
            result.TryGetValue("errorMessages", rawDetails)
            ' The errorMessages value must be a JSON array, even an empty one; a missing or null
            ' value leaves the outcome Unknown.
            If Not TypeOf rawDetails Is Object() AndAlso Not TypeOf rawDetails Is ArrayList Then Exit Sub
            Dim details = TryCast(rawDetails, ICollection)
            If Not result.ContainsKey("errorMessages") OrElse details Is Nothing Then Exit Sub
            ' A PASS status with one warning in errorMessages still counts as findings. That
            ' blocks every success outcome below, though it can still allow Rejected.
            Dim hasFindings = (status = "ERROR" OrElse status = "REJECTED") OrElse (Not details Is Nothing AndAlso details.Count > 0)
            Dim clearance As String = If(doc.ContainsKey("clearanceStatus"), Convert.ToString(doc("clearanceStatus")), "")
            Dim reporting As String = If(doc.ContainsKey("reportingStatus"), Convert.ToString(doc("reportingStatus")), "")
            ' An unrecognized clearance or reporting status makes the whole body ambiguous, so the
            ' outcome stays Unknown.
            If clearance <> "" AndAlso clearance <> "CLEARED" AndAlso clearance <> "NOT_CLEARED" Then Exit Sub
            If reporting <> "" AndAlso reporting <> "REPORTED" AndAlso reporting <> "NOT_REPORTED" Then Exit Sub
            ' A non-blocking warning report does not erase a concrete NBR lifecycle rejection in the JSON.
            Dim rejected As Boolean = If(operation = "clearance", clearance = "NOT_CLEARED", If(operation = "reporting", reporting = "NOT_REPORTED", clearance = "NOT_CLEARED" OrElse reporting = "NOT_REPORTED"))
            Dim verifiedSuccess = clearance = "CLEARED" OrElse reporting = "REPORTED"
            ' Rejected does not depend on the HTTP status. If findings come with NOT_CLEARED but
            ' also REPORTED, verifiedSuccess is true, so the outcome stays Unknown rather than
            ' Rejected.
            If hasFindings Then
                If rejected AndAlso Not verifiedSuccess Then
                    reply.Outcome = "Rejected"
                    Exit Sub
                End If
            End If
            ' Success outcomes need a 2xx status and no findings at all.
            If reply.HttpStatus < 200 OrElse reply.HttpStatus >= 300 OrElse hasFindings Then Exit Sub
            If status <> "PASS" AndAlso status <> "WARNING" AndAlso status <> "ACCEPTED" AndAlso status <> "ACCEPTED_WITH_WARNING" Then Exit Sub
            ' Compliance needs a CLEARED or REPORTED status and no NOT_ status; a body with no
            ' lifecycle status stays Unknown.
            If operation = "compliance" Then
                If Not verifiedSuccess OrElse rejected Then Exit Sub
                reply.Outcome = "Compliant"
            ElseIf operation = "reporting" AndAlso reporting = "REPORTED" Then
                ' The 200 alone is not proof of acceptance; the reporting status must say REPORTED.
                reply.Outcome = "Reported"
            ElseIf operation = "clearance" AndAlso clearance = "CLEARED" AndAlso doc.ContainsKey("clearedInvoice") Then
                ' Bad Base64, unreadable XML or an unparsable UUID throws here. The catch below
                ' turns that into an Unknown outcome with a message.
                Dim signed = Convert.FromBase64String(Convert.ToString(doc("clearedInvoice")))
                Dim signedDocument = NbrXml.ReadSafe(signed)
                If signedDocument.Root Is Nothing OrElse signedDocument.Root.Name <> NbrXml.InvoiceNs + "Invoice" Then
                    Throw New InvalidDataException("Returned document is not a UBL invoice.")
                End If
                ' Exactly one direct cbc UUID child of the root is allowed, and it must equal the
                ' UUID that was submitted.
                Dim returnedId = signedDocument.Root.Elements(NbrXml.Basic + "UUID").ToArray()
                If returnedId.Length <> 1 OrElse Guid.Parse(returnedId(0).Value) <> expectedUuid Then
                    Throw New InvalidDataException("Returned invoice UUID does not match the submitted invoice.")
                End If
                reply.ReturnedXml = signed
                reply.QRCode = If(doc.ContainsKey("qrCode"), Convert.ToString(doc("qrCode")), "")
                reply.Outcome = "ClearedUnverified"
            End If
        Catch ex As Exception
            reply.Message = "Response could not be verified: " & ex.Message
            reply.Outcome = "Unknown"
        End Try
    End Sub

    ''' <summary>
    ''' Sends an invoice request without an OTP. The operation is checked before any network call,
    ''' so an unsupported value never reaches SendAsync.
    ''' </summary>
    Friend Shared Async Function InvoiceAsync(operation As String, request As String, token As String, secret As String, cancellation As Threading.CancellationToken) As Task(Of NbrApiReply)
        If operation <> "clearance" AndAlso operation <> "reporting" AndAlso operation <> "compliance" Then
            Throw New ArgumentException("Unsupported invoice operation.")
        End If
        Return Await SendAsync("invoices/" & operation, HttpMethod.Post, request, token, secret, "", cancellation).ConfigureAwait(False)
    End Function

    ''' <summary>
    ''' Performs the request with a 60-second limit and a 20,000,000 limit on both the request body
    ''' and the response. A reply with any status code, error statuses included, is returned rather
    ''' than thrown.
    ''' </summary>
    Private Shared Async Function SendAsync(relativePath As String, method As HttpMethod, body As String, token As String, secret As String, otp As String,
                                            cancellation As Threading.CancellationToken) As Task(Of NbrApiReply)
        ' Length counts UTF-16 characters, not encoded bytes.
        If body.Length > (20 * 1000 * 1000) Then
            Throw New InvalidOperationException("The API request exceeds the local 20 MB limit.")
        End If
        Using linked = Threading.CancellationTokenSource.CreateLinkedTokenSource(cancellation)
            ' With redirects off, a 3xx response comes back as the reply instead of being
            ' followed, so the Authorization header goes only to the sandbox base.
            Using handler As New HttpClientHandler() With {.AllowAutoRedirect = False}
                Using client As New HttpClient(handler)
                    ' The linked token also bounds the body reads below, which run after
                    ' client.Timeout no longer applies under ResponseHeadersRead. The caller's
                    ' token can still cancel earlier.
                    linked.CancelAfter(TimeSpan.FromSeconds(60))
                    client.Timeout = TimeSpan.FromSeconds(60)
                    Using request As New HttpRequestMessage(method, SandboxBase & relativePath)
                        request.Headers.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
                        request.Headers.AcceptLanguage.Add(New StringWithQualityHeaderValue("en"))
                        ' Onboarding POSTs can be exempt. Any credentials that are present are checked
                        ' before they are sent.
                        If token <> "" OrElse secret <> "" Then
                            NbrCredentials.CheckSandboxAuthorization(token, secret)
                            ' Basic credentials are token:secret encoded as UTF-8 and then Base64,
                            ' and are added only after the check above passes.
                            request.Headers.Authorization = New AuthenticationHeaderValue("Basic", Convert.ToBase64String(Encoding.UTF8.GetBytes(token & ":" & secret)))
                        End If
                        If otp <> "" Then request.Headers.Add("otp", otp)
                        request.Content = New StringContent(body, Encoding.UTF8, "application/json")
                        ' ResponseHeadersRead returns once the headers arrive, so the declared
                        ' length can be checked before any of the body is read.
                        Using response = Await client.SendAsync(request, HttpCompletionOption.ResponseHeadersRead, linked.Token).ConfigureAwait(False)
                            ' A missing Content-Length reads as 0 and passes; the streaming loop
                            ' below still enforces the limit.
                            If response.Content.Headers.ContentLength.GetValueOrDefault() > 20 * 1000 * 1000 Then
                                Throw New InvalidDataException("NBR returned an unexpectedly large response; the submission outcome must be checked.")
                            End If
                            Using responseStream = Await response.Content.ReadAsStreamAsync().ConfigureAwait(False)
                                Using bounded As New IO.MemoryStream()
                                    Dim responseBuffer = New Byte(8191) {}
                                    Dim count As Integer
                                    Do
                                        count = Await responseStream.ReadAsync(responseBuffer, 0, responseBuffer.Length, linked.Token).ConfigureAwait(False)
                                        If count = 0 Then Exit Do
                                        ' The check runs before each write, so the buffer never
                                        ' holds more than the limit. With full 8192-byte reads,
                                        ' 2441 reads hold 19,996,672 bytes, and the next read
                                        ' would reach 20,004,864 and throws.
                                        If bounded.Length + count > 20 * 1000 * 1000 Then
                                            Throw New InvalidDataException("NBR response exceeded the local limit; verify the outcome before retrying.")
                                        End If
                                        bounded.Write(responseBuffer, 0, count)
                                    Loop
                                    ' The body is decoded as UTF-8 whatever the response's
                                    ' declared charset.
                                    Return New NbrApiReply With {.HttpStatus = CInt(response.StatusCode), .Body = Encoding.UTF8.GetString(bounded.ToArray())}
                                End Using
                            End Using
                        End Using
                    End Using
                End Using
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Any unsupported operation throws from OnboardingRequestJson before a request is sent.
    ''' </summary>
    Friend Shared Async Function OnboardAsync(operation As String, csrOrRequestId As String, token As String, secret As String, otp As String, cancellation As Threading.CancellationToken) As Task(Of NbrApiReply)
        Dim json = OnboardingRequestJson(operation, csrOrRequestId, otp)
        ' Renew is sent as PATCH and the other operations as POST. A non-empty OTP is also sent as
        ' a header, even for production.
        Return Await SendAsync("devices/" & operation, If(operation = "renew", New HttpMethod("PATCH"), HttpMethod.Post), json, token, secret, otp, cancellation).ConfigureAwait(False)
    End Function
End Class
End Namespace
