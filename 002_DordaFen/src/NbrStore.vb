Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports System.Text
Imports System.Web.Script.Serialization
Namespace Global.DordaFen
Partial Friend NotInheritable Class NbrStore
    Private ReadOnly connectionString As String
    ''' <summary>
    ''' Extra DPAPI entropy. Every Protect and Unprotect of device credentials must use these same
    ''' bytes, including the copies of the same literal further down. Changing the text makes all
    ''' stored credentials unreadable.
    ''' </summary>
    Private Shared ReadOnly CredentialEntropy() As Byte = Encoding.UTF8.GetBytes("DordaFen.NBR.Sandbox.V1")
''' <summary>
''' Loads exactly one sandbox CCSID device row and checks that its company, branch and VAT match the
''' caller's values. It also requires that the stored owner SID equals the current Windows user,
''' because the CurrentUser-scope DPAPI blob can only be decrypted by that account.
''' </summary>
Private Shared Function ComplianceDeviceRow(ByVal cn As SqlConnection, ByVal tx As SqlTransaction, ByVal id As Guid, ByVal company As String, ByVal branch As String, ByVal vat As String) As DataRow
 ' With no transaction (the read-only load path) no hint is added. Inside a transaction,
 ' UPDLOCK,HOLDLOCK keeps the row locked until commit, so the later UPDATE in
 ' ConnectComplianceCertificate cannot race another writer.
 Dim lock As String = If(tx Is Nothing, "", " WITH(UPDLOCK,HOLDLOCK)")
 ' ReadTable always binds @rev. It is unused here, so 0 is passed.
 Dim rows As DataTable = ReadTable(cn, tx, "SELECT DeviceName,CompanyKey,BranchKey,SupplierVATNumber,CredentialOwner,ProtectedCredentials FROM dbo.E_Invoice_Device_V1" & lock & " WHERE DeviceID=@id AND Environment='Sandbox' AND CredentialKind='CCSID';", id, 0)
 If rows.Rows.Count <> 1 Then Throw New InvalidOperationException("Select the saved sandbox CCSID device for this company and branch.")
 Dim row As DataRow = rows.Rows(0)
 If CStr(row("CompanyKey")) <> company OrElse CStr(row("BranchKey")) <> branch OrElse CStr(row("SupplierVATNumber")) <> vat Then Throw New InvalidOperationException("The CCSID device belongs to a different company, branch or supplier VAT number.")
 If CStr(row("CredentialOwner")) <> WindowsIdentity.GetCurrent().User.Value Then Throw New InvalidOperationException("Open ERP with the Windows account that saved this device.")
 Return row
End Function

''' <summary>
''' Ties the decrypted device credentials to one onboarding session. The data must match the row's
''' identity, the device ID and stored SessionID must equal the session's, and the stored token and
''' secret must equal the session's CCSID token and secret.
''' </summary>
Private Shared Sub CheckComplianceSession(ByVal data As NbrOnboardingData, ByVal id As Guid, ByVal row As DataRow, ByVal credentials As Dictionary(Of String, String))
 data.RequireContext(CStr(row("CompanyKey")), CStr(row("BranchKey")), CStr(row("SupplierVATNumber")), CStr(row("DeviceName")))
 Dim savedSession As String = Nothing
 Dim savedGuid As Guid
 ' A missing SessionID key, an unparsable value or a different GUID all give the same error.
 ' Credentials saved by SaveDevice carry no SessionID, so they always fail here.
 If data.CCSIDDeviceID <> id OrElse Not credentials.TryGetValue("SessionID", savedSession) OrElse Not Guid.TryParse(savedSession, savedGuid) OrElse savedGuid <> data.SessionID Then Throw New InvalidOperationException("The protected setup file and saved CCSID come from different onboarding sessions. Resume the setup used to save this device.")
 NbrCredentials.CheckSandboxAuthorization(data.CCSIDToken, data.CCSIDSecret)
 If credentials("Token") <> data.CCSIDToken OrElse credentials("Secret") <> data.CCSIDSecret Then Throw New InvalidOperationException("The saved CCSID differs from the credentials in this protected setup.")
End Sub

''' <summary>
''' Checks the certificate and generated key pair against the session before touching the database,
''' then confirms the ERP master record. Inside one serializable transaction it locks the device
''' row, verifies the session, adds the certificate and setup path to the credential JSON,
''' re-encrypts it and updates the row. Nothing is written if any check throws.
''' </summary>
Friend Sub ConnectComplianceCertificate(ByVal session As NbrOnboardingSession, ByVal certificateDer() As Byte)
 Dim data As NbrOnboardingData = session.Data
 ' The normalized bytes, not the caller's input, are checked, base64-encoded and stored.
 Dim certificate() As Byte = NbrCredentials.NormalizePublicCertificate(certificateDer)
 Dim certificateBase64 As String = Convert.ToBase64String(certificate)
 NbrCredentials.CheckGeneratedPair(data.Csr, data.PrivateKey)
 NbrCredentials.CheckIssuedKey(certificateBase64, data.Csr, data.SupplierVAT)
 NbrCredentials.CheckSimplifiedCertificate(certificate, data.SupplierVAT)
 CheckDeviceIdentity(data.CompanyKey, data.BranchKey, data.SupplierVAT)
 Using cn As New SqlConnection(connectionString)
  cn.Open()
  Using tx As SqlTransaction = cn.BeginTransaction(IsolationLevel.Serializable)
   Dim row As DataRow = ComplianceDeviceRow(cn, tx, data.CCSIDDeviceID, data.CompanyKey, data.BranchKey, data.SupplierVAT)
   Dim credentials As Dictionary(Of String, String) = ReadSandboxCredentials(row)
   CheckComplianceSession(data, data.CCSIDDeviceID, row, credentials)
   ' Assigning by key overwrites any earlier certificate or path, so reconnecting replaces the
   ' previous values rather than failing.
   credentials("ComplianceSigningCertificate") = certificateBase64
   ' Stored as an absolute path so LoadComplianceSigningDevice can reopen the setup file later,
   ' independent of the current directory.
   credentials("ComplianceSetupFile") = Path.GetFullPath(session.FilePath)
   Dim bytes() As Byte = Encoding.UTF8.GetBytes(New JavaScriptSerializer().Serialize(credentials))
   Try
    Using save As New SqlCommand("UPDATE dbo.E_Invoice_Device_V1 SET ProtectedCredentials=@credentials,UpdatedUtc=SYSUTCDATETIME() WHERE DeviceID=@id;", cn, tx)
     ' Uses the same entropy and CurrentUser scope that ReadSandboxCredentials expects. Another
     ' Windows account cannot read the result.
     save.Parameters.Add("@credentials", SqlDbType.VarBinary, -1).Value = ProtectedData.Protect(bytes, CredentialEntropy, DataProtectionScope.CurrentUser)
     save.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = data.CCSIDDeviceID
     save.ExecuteNonQuery()
    End Using
   Finally
    ' The plaintext JSON buffer is zeroed whether or not the UPDATE succeeds.
    Array.Clear(bytes, 0, bytes.Length)
   End Try
   ' If anything before this throws, disposing the transaction rolls back and the row keeps its
   ' old blob.
   tx.Commit()
  End Using
 End Using
End Sub

''' <summary>
''' Rebuilds signing material for one CCSID device without a transaction. It reads the device row,
''' decrypts the credentials, reopens the saved onboarding file, rechecks that the session matches,
''' and confirms that the stored certificate's key matches the session CSR. The caller owns the
''' returned object; PrepareSimplifiedCompliance disposes it with Using.
''' </summary>
Friend Function LoadComplianceSigningDevice(ByVal deviceId As Guid, ByVal company As String, ByVal branch As String, ByVal vat As String) As NbrDeviceSigningMaterial
 Using cn As New SqlConnection(connectionString)
  cn.Open()
  Dim row As DataRow = ComplianceDeviceRow(cn, Nothing, deviceId, company, branch, vat)
  Dim credentials As Dictionary(Of String, String) = ReadSandboxCredentials(row)
  ' The returned fingerprint is discarded. The call matters here only for its checks on the stored
  ' certificate against the VAT number.
  NbrCredentials.ComplianceCertificateSha256(credentials, vat)
  Dim setupFile As String = Nothing
  ' A missing or blank path means ConnectComplianceCertificate has not run for this device.
  If Not credentials.TryGetValue("ComplianceSetupFile", setupFile) OrElse String.IsNullOrWhiteSpace(setupFile) Then Throw New InvalidOperationException("In Setup, resume this device and connect its compliance signing certificate.")
  ' Only the file name of the stored path is kept. If a file with that name exists in the
  ' onboarding folder it is used; otherwise the stored absolute path is tried.
  Dim local As String = Path.Combine(NbrConfiguration.OnboardingFolder, Path.GetFileName(setupFile))
  If File.Exists(local) Then setupFile = local
  Dim data As NbrOnboardingData = NbrOnboardingSession.ReadSaved(setupFile)
  CheckComplianceSession(data, deviceId, row, credentials)
  Dim certificateBase64 As String = credentials("ComplianceSigningCertificate")
  NbrCredentials.CheckIssuedKey(certificateBase64, data.Csr, vat)
  ' The certificate bytes come from the DPAPI-protected row, while the private key comes from the
  ' session file. Both were tied to the same CSR by the CheckIssuedKey call above.
  Return New NbrDeviceSigningMaterial(deviceId, Convert.FromBase64String(certificateBase64), NbrCredentials.DecodeSdkPrivateKey(data.PrivateKey))
 End Using
End Function

 ''' <summary>
 ''' A blank connection string fails at once, so every later method can assume one was supplied.
 ''' </summary>
 Friend Sub New(ByVal connection As String)
  If String.IsNullOrWhiteSpace(connection) Then Throw New InvalidOperationException("Open an ERP company first.")
  connectionString = connection
 End Sub

 ''' <summary>
 ''' Joins the two embedded scripts with a newline, the workflow schema first and then the sample
 ''' archive. InstallSchema runs the result as one batch.
 ''' </summary>
 Friend Shared Function SchemaSql() As String
  Return ReadSchemaResource("NbrWorkflowSchema.sql") &
      Environment.NewLine & ReadSchemaResource("NbrSampleArchive.sql")
 End Function

 Private Shared Function ReadSchemaResource(ByVal name As String) As String
  ' The resource name is the fixed prefix plus the file name. A renamed or unembedded file returns
  ' Nothing and produces the rebuild error below.
  Using resource As Stream = GetType(NbrStore).Assembly.GetManifestResourceStream("DordaFen.BH_E_Invoice." & name)
   If resource Is Nothing Then Throw New InvalidOperationException("E-invoice setup resource is missing. Rebuild ERP.")
   Using reader As New StreamReader(resource, Encoding.UTF8)
    Return reader.ReadToEnd()
   End Using
  End Using
 End Function

 ''' <summary>
 ''' Runs both schema scripts in a single command with a 60-second timeout and no explicit
 ''' transaction.
 ''' </summary>
 Friend Sub InstallSchema()
  Using cn As New SqlConnection(connectionString), cmd As New SqlCommand(SchemaSql(), cn)
   cn.Open() : cmd.CommandTimeout = 60 : cmd.ExecuteNonQuery()
  End Using
 End Sub

 ''' <summary>
 ''' Reads one revision's header and ordered items under RepeatableRead, so the rows read stay
 ''' unchanged until the commit and the two reads form a consistent pair.
 ''' </summary>
 Friend Function ReadInvoice(ByVal uuid As Guid, ByVal revision As Integer) As NbrInvoice
  Using cn As New SqlConnection(connectionString)
   cn.Open()
   Using tx As SqlTransaction = cn.BeginTransaction(IsolationLevel.RepeatableRead)
    Dim head As DataTable = ReadTable(cn, tx,
        "SELECT * FROM dbo.E_Invoice_Header_V1 WHERE InvoiceUUID=@id AND RevisionNo=@rev;", uuid, revision)
    ' Zero rows means the revision was never saved or was removed. More than one row is also
    ' refused.
    If head.Rows.Count <> 1 Then Throw New InvalidOperationException("The selected invoice revision is no longer available.")
   Dim lines As DataTable = ReadTable(cn, tx, "SELECT * FROM dbo.E_Invoice_Items_V1 WHERE InvoiceUUID=@id AND RevisionNo=@rev ORDER BY LineNumber;", uuid, revision)
    tx.Commit() : Return New NbrInvoice(head.Rows(0), lines)
   End Using
  End Using
 End Function

 Private Shared Function ReadTable(ByVal cn As SqlConnection, ByVal tx As SqlTransaction, ByVal sql As String, ByVal uuid As Guid, ByVal revision As Integer) As DataTable
  Dim result As New DataTable
  Using cmd As New SqlCommand(sql, cn, tx)
   cmd.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = uuid
   cmd.Parameters.Add("@rev", SqlDbType.Int).Value = revision
   Using adapter As New SqlDataAdapter(cmd) : adapter.Fill(result) : End Using
  End Using
  Return result
 End Function

 ''' <summary>
 ''' Takes an exclusive application lock owned by the transaction, so it is released at commit or
 ''' rollback. A caller that waits more than 15 seconds gets error 51000. The key is the fixed
 ''' prefix plus the UUID in D format, about 49 characters, well within 255.
 ''' </summary>
 Private Shared Sub LockInvoice(ByVal cn As SqlConnection, ByVal tx As SqlTransaction, ByVal uuid As Guid)
  Using cmd As New SqlCommand("DECLARE @r int; EXEC @r=sys.sp_getapplock @Resource=@key,@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=15000; IF @r<0 THROW 51000,'Invoice is busy. Retry after the other operation completes.',1;", cn, tx)
   cmd.Parameters.Add("@key", SqlDbType.NVarChar, 255).Value = "DordaFen.NBR." & uuid.ToString("D") : cmd.ExecuteNonQuery() : End Using
 End Sub

 ''' <summary>
 ''' Refuses edits when any document of this invoice, in any revision, is 'Sending', 'Unknown',
 ''' 'ClearedUnverified' or 'Reported', or when the given revision is not the highest. Example: with
 ''' revisions 1 to 3 saved, passing 2 throws. If no header rows exist, MAX is NULL, the comparison
 ''' is unknown, and the check does not throw.
 ''' </summary>
 Private Shared Sub RequireEditable(ByVal cn As SqlConnection, ByVal tx As SqlTransaction, ByVal uuid As Guid, ByVal revision As Integer)
  Using cmd As New SqlCommand("IF EXISTS(SELECT 1 FROM dbo.E_Invoice_Document_V1 WITH(UPDLOCK,HOLDLOCK) WHERE InvoiceUUID=@id AND State IN ('Sending','Unknown','ClearedUnverified','Reported')) THROW 51000,'An issued or unresolved invoice cannot be edited. Resolve the submission or create an appropriate credit/debit note.',1; IF (SELECT MAX(RevisionNo) FROM dbo.E_Invoice_Header_V1 WITH(UPDLOCK,HOLDLOCK) WHERE InvoiceUUID=@id)<>@rev THROW 51000,'A newer preparation revision exists. Reload it before continuing.',1;", cn, tx)
   cmd.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = uuid : cmd.Parameters.Add("@rev", SqlDbType.Int).Value = revision : cmd.ExecuteNonQuery() : End Using
 End Sub

 ''' <summary>
 ''' Locks and reads the ERP voucher identified by the header's branch, voucher type, voucher name
 ''' and number. The source cannot change before this transaction commits, and ValidateCurrentSource
 ''' judges the result.
 ''' </summary>
 Private Shared Sub RequireCurrentSource(ByVal cn As SqlConnection, ByVal tx As SqlTransaction, ByVal header As DataRow)
  Dim rows As New DataTable
  Using cmd As New SqlCommand("SELECT MUUID,MSModeOfPayment FROM dbo.TransactionSingleTBL WITH(UPDLOCK,HOLDLOCK) WHERE MSBranch=@branch AND MSVoucherType=@type AND MSVoucherName=@voucher AND MSInvNo=@number;", cn, tx)
   cmd.Parameters.Add("@branch", SqlDbType.NVarChar, 50).Value = header("ERP_Branch")
   cmd.Parameters.Add("@type", SqlDbType.NVarChar, 50).Value = header("ERP_VoucherType")
   cmd.Parameters.Add("@voucher", SqlDbType.NVarChar, 50).Value = header("ERP_Voucher")
   cmd.Parameters.Add("@number", SqlDbType.Int).Value = header("ERP_VcNumber")
   Using adapter As New SqlDataAdapter(cmd) : adapter.Fill(rows) : End Using
  End Using
  ValidateCurrentSource(CType(header("InvoiceUUID"), Guid), rows)
 End Sub

 ''' <summary>
 ''' Accepts only one matching source row whose trimmed MUUID parses to the invoice UUID, and whose
 ''' payment mode is neither blank nor 'Hold' or 'None' in any letter case. An empty invoice UUID is
 ''' always refused.
 ''' </summary>
 Friend Shared Sub ValidateCurrentSource(ByVal uuid As Guid, ByVal source As DataTable)
  If source.Rows.Count <> 1 Then Throw New InvalidOperationException("The ERP source voucher is missing or ambiguous. This saved e-invoice cannot be submitted.")
  Dim row As DataRow = source.Rows(0), sourceId As Guid
  If uuid = Guid.Empty OrElse Not Guid.TryParse(Convert.ToString(row("MUUID")).Trim(), sourceId) OrElse sourceId <> uuid Then Throw New InvalidOperationException("The ERP source voucher has changed or its save did not finish. Reopen and successfully save the ERP sale before preparing and submitting its current e-invoice.")
  Dim paymentMode As String = Convert.ToString(row("MSModeOfPayment")).Trim()
  If paymentMode.Length = 0 OrElse String.Equals(paymentMode, "Hold", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(paymentMode, "None", StringComparison.OrdinalIgnoreCase) Then Throw New InvalidOperationException("A held or incomplete ERP sale cannot be submitted. Complete and save the sale first.")
 End Sub

 ''' <summary>
 ''' Saves edits as a new revision under optimistic concurrency. After local validation, it locks
 ''' the invoice, requires the given revision to be editable and latest, and reloads it. It then
 ''' compares source fingerprints, writes copies of header and items as Revision+1 with fresh VAT
 ''' rows, and returns the new number. Example: saving an invoice opened at revision 3 writes
 ''' revision 4, after which any further save from revision 3 is refused by RequireEditable.
 ''' </summary>
 Friend Function SavePreparation(ByVal invoice As NbrInvoice) As Integer
  Dim issues As List(Of String) = invoice.Validate()
  ' All validation messages are returned together, one per line, and nothing is written.
  If issues.Count <> 0 Then Throw New InvalidOperationException(String.Join(Environment.NewLine, issues))
  Using cn As New SqlConnection(connectionString)
   cn.Open()
   Using tx As SqlTransaction = cn.BeginTransaction(IsolationLevel.Serializable)
    LockInvoice(cn, tx, invoice.UUID) : RequireEditable(cn, tx, invoice.UUID, invoice.Revision)
    Dim newRevision As Integer = invoice.Revision + 1
    Dim currentHeader As DataTable = ReadTable(cn, tx,
        "SELECT * FROM dbo.E_Invoice_Header_V1 WHERE InvoiceUUID=@id AND RevisionNo=@rev;", invoice.UUID, invoice.Revision)
    Dim currentItems As DataTable = ReadTable(cn, tx,
        "SELECT * FROM dbo.E_Invoice_Items_V1 WHERE InvoiceUUID=@id AND RevisionNo=@rev ORDER BY LineNumber;", invoice.UUID, invoice.Revision)
    Dim current As New NbrInvoice(currentHeader.Rows(0), currentItems)
    ' A mismatch means someone else changed the stored revision after this copy was loaded.
    If current.SourceFingerprint <> invoice.SourceFingerprint Then Throw New InvalidOperationException("This preparation was changed after you opened it. Reload before saving your changes.")
    ' Copies are modified so the caller's invoice keeps its original revision values if the
    ' transaction fails.
    Dim head As DataTable = invoice.Header.Table.Copy()
    head.Rows(0)("RevisionNo") = newRevision
    ' Each revision records its own creation time rather than inheriting the earlier one.
    head.Rows(0)("CreatedUtc") = DateTime.UtcNow
    Dim lines As DataTable = invoice.Items.Copy()
    For Each row As DataRow In lines.Rows
     row("RevisionNo") = newRevision
    Next
    CopyRows(cn, tx, "dbo.E_Invoice_Header_V1", head)
    CopyRows(cn, tx, "dbo.E_Invoice_Items_V1", lines)
    SaveVat(cn, tx, invoice, newRevision)
    tx.Commit() : Return newRevision
   End Using
  End Using
 End Function

 ''' <summary>
 ''' Bulk-inserts a DataTable inside the transaction, mapping every column to a destination column
 ''' of the same name. SqlBulkCopy skips check constraints and triggers unless asked, so both
 ''' options are set. Any column without a matching destination column makes the write fail.
 ''' </summary>
 Private Shared Sub CopyRows(ByVal cn As SqlConnection, ByVal tx As SqlTransaction, ByVal tableName As String, ByVal table As DataTable)
  Using copy As New SqlBulkCopy(cn, SqlBulkCopyOptions.CheckConstraints Or
       SqlBulkCopyOptions.FireTriggers, tx)
   copy.DestinationTableName = tableName
   For Each column As DataColumn In table.Columns
    copy.ColumnMappings.Add(column.ColumnName, column.ColumnName)
   Next
   copy.WriteToServer(table)
  End Using
 End Sub

 ''' <summary>
 ''' Inserts one VAT breakdown row per tax group for the given revision. Rates use decimal(7,2) and
 ''' amounts decimal(19,3). A missing rate, or an empty reason code or text, is stored as NULL.
 ''' ArchiveValidatedCore reads these back and compares them with its own values.
 ''' </summary>
 Private Shared Sub SaveVat(ByVal cn As SqlConnection, ByVal tx As SqlTransaction, ByVal invoice As NbrInvoice, ByVal revision As Integer)
  For Each group As NbrTaxGroup In invoice.TaxGroups
   Using cmd As New SqlCommand("INSERT dbo.E_Invoice_VATBreakdown_V1(InvoiceUUID,RevisionNo,VATCategory,VATRate,TaxableAmount,VATAmount,TaxExemptionReasonCode,TaxExemptionReason) VALUES(@id,@rev,@cat,@rate,@base,@tax,@reason,@text);", cn, tx)
    cmd.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = invoice.UUID
    cmd.Parameters.Add("@rev", SqlDbType.Int).Value = revision
    cmd.Parameters.Add("@cat", SqlDbType.VarChar, 10).Value = group.Category
    Dim rate As SqlParameter = cmd.Parameters.Add("@rate", SqlDbType.Decimal)
    rate.Precision = 7 : rate.Scale = 2 : rate.Value = If(group.Rate.HasValue, CObj(group.Rate.Value), DBNull.Value)
    Dim taxable As SqlParameter = cmd.Parameters.Add("@base", SqlDbType.Decimal)
    taxable.Precision = 19 : taxable.Scale = 3 : taxable.Value = group.Taxable
    Dim tax As SqlParameter = cmd.Parameters.Add("@tax", SqlDbType.Decimal)
    tax.Precision = 19 : tax.Scale = 3 : tax.Value = group.Tax
    cmd.Parameters.Add("@reason", SqlDbType.VarChar, 50).Value = If(group.ReasonCode = "", CObj(DBNull.Value), group.ReasonCode)
    cmd.Parameters.Add("@text", SqlDbType.NVarChar, -1).Value = If(group.Reason = "", CObj(DBNull.Value), group.Reason)
    cmd.ExecuteNonQuery()
   End Using
  Next
 End Sub

 ''' <summary>
 ''' Archives non-device results: signingDeviceId is Guid.Empty, which the core accepts for
 ''' non-simplified invoices and SDK samples.
 ''' </summary>
 Friend Function ArchiveValidated(ByVal invoice As NbrInvoice, ByVal result As NbrSdkResult, ByVal customerCategory As String) As Guid
  Return ArchiveValidatedCore(invoice, result, customerCategory, Guid.Empty)
 End Function

 ''' <summary>
 ''' Device-signs an ordinary simplified sale and archives the result. It loads the CCSID signing
 ''' material for the invoice's own company, branch and VAT, signs the XML built with an empty hash,
 ''' requires SDK validation to pass, and checks that the certificate used is the device's before
 ''' archiving against that device ID.
 ''' </summary>
 Friend Function PrepareSimplifiedCompliance(ByVal invoice As NbrInvoice, ByVal deviceId As Guid, ByVal category As String,
      ByVal sdk As NbrSdk) As Guid
  RequireSimplifiedComplianceSale(invoice.Header)
  invoice.CheckCustomerCategory(category)
  Using device As NbrDeviceSigningMaterial = LoadComplianceSigningDevice(deviceId, NbrInvoice.Text(invoice.Header, "SourceCompanyKey"), NbrInvoice.Text(invoice.Header, "SourceBranchKey"), NbrInvoice.Text(invoice.Header, "SupplierVATNumber"))
   Dim result As NbrSdkResult = sdk.SignAndValidateDevice(NbrXml.Build(invoice, ""), device.CertificateDer, device.PrivateKeyDer)
   If Not result.Passed Then Throw New InvalidOperationException("Device-signed XML failed SDK validation." & Environment.NewLine & result.Report)
   ' Guards against the SDK signing with a certificate other than the one loaded from the device.
   If result.DeviceCertificateSha256 <> device.CertificateSha256 Then Throw New IO.InvalidDataException("The signing certificate differs from the selected device.")
   Return ArchiveValidatedCore(invoice, result, category, deviceId)
  End Using
 End Function

 Private Shared Sub RequireSimplifiedComplianceSale(ByVal header As DataRow)
  ' Only transaction code 0200000000 with invoice type 388 passes. Any other simplified variant,
  ' or a standard invoice, is refused.
  If NbrInvoice.Text(header, "TransactionTypeCode") <> "0200000000" OrElse
     NbrInvoice.Text(header, "InvoiceTypeCode") <> "388" Then Throw New InvalidOperationException("Device signing in this sandbox workflow supports ordinary simplified sales invoices.")
 End Sub

 ''' <summary>
 ''' Archives the exact validated XML for one revision and returns its document ID. SDK samples go
 ''' to ArchiveSample. Simplified invoices need a matching device signature, and other invoices must
 ''' rebuild to the same file hash. An existing archive for the revision is returned again only if
 ''' it agrees. Otherwise the VAT breakdown is reconciled and a new 'Validated' document is
 ''' inserted, all in one serializable transaction under the invoice lock.
 ''' </summary>
 Private Function ArchiveValidatedCore(ByVal invoice As NbrInvoice, ByVal result As NbrSdkResult, ByVal customerCategory As String, ByVal signingDeviceId As Guid) As Guid
  invoice.CheckCustomerCategory(customerCategory)
  ' The XML bytes must hash to the reported file hash, so the archived bytes are exactly the ones
  ' validated.
  If Not result.Passed OrElse NbrSdk.Sha256(result.Xml) <> result.FileSha256 Then Throw New InvalidOperationException("Only the exact successfully validated XML can be archived.")
  Using cn As New SqlConnection(connectionString)
   cn.Open()
   Using tx As SqlTransaction = cn.BeginTransaction(IsolationLevel.Serializable)
    LockInvoice(cn, tx, invoice.UUID)
    ' SDK sample results skip the editable check, so they can be archived even when the invoice
    ' has an unresolved submission or a newer revision.
    If Not result.SandboxSampleSigned Then RequireEditable(cn, tx, invoice.UUID, invoice.Revision)
   Dim head As DataTable = ReadTable(cn, tx, "SELECT * FROM dbo.E_Invoice_Header_V1 WHERE InvoiceUUID=@id AND RevisionNo=@rev;", invoice.UUID, invoice.Revision)
   Dim lines As DataTable = ReadTable(cn, tx, "SELECT * FROM dbo.E_Invoice_Items_V1 WHERE InvoiceUUID=@id AND RevisionNo=@rev ORDER BY LineNumber;", invoice.UUID, invoice.Revision)
   If head.Rows.Count <> 1 Then Throw New InvalidOperationException("The selected preparation revision is no longer available.")
   Dim saved As New NbrInvoice(head.Rows(0), lines)
   ' The same optimistic concurrency test as SavePreparation: the stored revision must still match
   ' what the caller loaded.
   If saved.SourceFingerprint <> invoice.SourceFingerprint Then Throw New InvalidOperationException("Saved preparation changed after it was opened. Reload and validate again.")
   If result.SandboxSampleSigned Then
    ' A sample must come from a simplified invoice whose freshly built unsigned XML hashes to the
    ' draft hash recorded when the sample was signed.
    If Not saved.Simplified OrElse NbrSdk.Sha256(NbrXml.Build(saved, "")) <> result.UnsignedDraftSha256 Then Throw New InvalidOperationException("The saved invoice differs from the draft used to sign this sample. Reload and validate again.")
    Dim sampleArchive As Guid = ArchiveSample(cn, tx, saved, result, customerCategory)
    tx.Commit()
    Return sampleArchive
   End If
   If saved.Simplified Then
    RequireSimplifiedComplianceSale(saved.Header)
    ' A simplified invoice can only be archived through PrepareSimplifiedCompliance, which
    ' supplies both the device ID and the certificate fingerprint.
    If signingDeviceId = Guid.Empty OrElse String.IsNullOrEmpty(result.DeviceCertificateSha256) Then Throw New InvalidOperationException("Prepare this simplified invoice with the selected CCSID device on the Submission tab.")
    If NbrSdk.Sha256(NbrXml.Build(saved, "")) <> result.UnsignedDraftSha256 Then Throw New InvalidOperationException("The saved invoice differs from the draft signed by the device. Reload it and prepare again.")
    ' The device row stays locked until commit. The device GUID is bound as @id and the unused
    ' revision as 0.
    Dim signingRows As DataTable = ReadTable(cn, tx,
         "SELECT * FROM dbo.E_Invoice_Device_V1 WITH(UPDLOCK,HOLDLOCK) WHERE DeviceID=@id AND Environment='Sandbox';", signingDeviceId, 0)
    If signingRows.Rows.Count <> 1 Then Throw New InvalidOperationException("The selected sandbox signing device is no longer available.")
    Dim signingDevice As DataRow = signingRows.Rows(0)
    ' Passing True requires a CCSID device whose company, branch and VAT match the saved header.
    CheckSubmissionDevice(signingDevice, saved.Header, True)
    ' The archived XML must carry this device's connected compliance certificate and the same
    ' fingerprint the SDK reported.
    CheckComplianceSignature(result.Xml, ReadSandboxCredentials(signingDevice),
        CStr(saved.Header("SupplierVATNumber")), result.DeviceCertificateSha256)
   ElseIf signingDeviceId <> Guid.Empty OrElse NbrSdk.Sha256(NbrXml.Build(saved, result.InvoiceHash)) <> result.FileSha256 Then
    Throw New InvalidOperationException("Saved preparation changed after validation. Reload and validate again.")
   End If
    ' Looks for a document already archived for this revision. If one agrees with the result, its
    ' ID is returned and no duplicate row is added, so archiving twice is harmless.
    Using existing As New SqlCommand("SELECT DocumentID,FileSHA256,CustomerCategory,InvoiceHash,DeviceID,XmlBytes FROM dbo.E_Invoice_Document_V1 WITH(UPDLOCK,HOLDLOCK) WHERE InvoiceUUID=@id AND RevisionNo=@rev AND Environment='Sandbox';", cn, tx)
     existing.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = invoice.UUID
     existing.Parameters.Add("@rev", SqlDbType.Int).Value = invoice.Revision
     Using reader As SqlDataReader = existing.ExecuteReader()
      If reader.Read() Then
       ' Reader ordinals follow the SELECT list: 0 DocumentID, 1 FileSHA256, 2 CustomerCategory, 3
       ' InvoiceHash, 4 DeviceID, 5 XmlBytes.
       If Convert.ToString(reader(2)) <> customerCategory Then Throw New InvalidOperationException("The archived customer category differs. Save a new preparation revision before archiving this classification.")
       If saved.Simplified Then
        ' For a simplified invoice the new file hash is not compared. The existing archive must
        ' belong to the same device and invoice hash, its bytes must still match their stored
        ' hash, and its embedded certificate must match this result's.
        If reader.IsDBNull(4) OrElse reader.GetGuid(4) <> signingDeviceId OrElse reader.GetString(3) <> result.InvoiceHash Then Throw New InvalidOperationException("This revision already has another device or invoice hash. Select the original device or save a new preparation revision.")
        Dim archived() As Byte = CType(reader(5), Byte())
        If NbrSdk.Sha256(archived) <> reader.GetString(1) OrElse
           NbrSdk.EmbeddedCertificateSha256(NbrXml.ReadSafe(archived)) <> result.DeviceCertificateSha256 Then Throw New IO.InvalidDataException("The archived signing certificate or XML differs. Review the archived revision before sending.")
       ElseIf reader.GetString(1) <> result.FileSha256 Then
        Throw New InvalidOperationException("This revision already has different archived XML. Save a new preparation revision.")
       End If
       ' The reader is closed before RequirePendingCompliance runs another command on the same
       ' connection.
       Dim archivedId As Guid = reader.GetGuid(0) : reader.Close()
       ' A simplified revision that already passed compliance with this device is reported instead
       ' of returned.
       If saved.Simplified Then RequirePendingCompliance(cn, tx, archivedId, signingDeviceId)
       tx.Commit() : Return archivedId
      End If
     End Using
    End Using
    ' Reconciles the VAT breakdown: with no rows the groups are inserted; with a different row
    ' count the archive is refused; otherwise each group must match exactly one row by category
    ' and rate, with equal amounts and reasons. Example: groups (S, 10) and (Z, no rate) against
    ' rows (S, 10.00) and (Z, NULL) match one row each, because Nullable.Equals treats two missing
    ' rates as equal.
    Dim existingVat As DataTable = ReadTable(cn, tx, "SELECT * FROM dbo.E_Invoice_VATBreakdown_V1 WHERE InvoiceUUID=@id AND RevisionNo=@rev;", invoice.UUID, invoice.Revision)
    If existingVat.Rows.Count = 0 Then
        SaveVat(cn, tx, invoice, invoice.Revision)
    ElseIf existingVat.Rows.Count <> invoice.TaxGroups.Count Then
        Throw New InvalidOperationException("Saved VAT categories do not match the prepared invoice.")
    Else
        For Each group As NbrTaxGroup In invoice.TaxGroups
            Dim matches As List(Of DataRow) = existingVat.AsEnumerable().Where(Function(item) NbrInvoice.Text(item, "VATCategory") = group.Category AndAlso Nullable.Equals(NbrInvoice.NullableRate(item, "VATRate"), group.Rate)).ToList()
            If matches.Count <> 1 OrElse NbrInvoice.Number(matches(0), "TaxableAmount") <> group.Taxable OrElse NbrInvoice.Number(matches(0), "VATAmount") <> group.Tax Then Throw New InvalidOperationException("Saved VAT breakdown differs from the calculated category totals.")
            If NbrInvoice.Text(matches(0), "TaxExemptionReasonCode") <> group.ReasonCode OrElse NbrInvoice.Text(matches(0), "TaxExemptionReason") <> group.Reason Then Throw New InvalidOperationException("Saved VAT exemption reasons differ from the prepared invoice.")
        Next
    End If
    ' The document ID is generated here, so a retry that reaches this point creates a new row only
    ' when no archive for the revision was found above.
    Dim document As Guid = Guid.NewGuid()
    Using archive As New SqlCommand("INSERT dbo.E_Invoice_Document_V1(DocumentID,InvoiceUUID,RevisionNo,Environment,CustomerCategory,DeviceID,XmlBytes,FileSHA256,InvoiceHash,ApiRequest,ValidationReport,State) VALUES(@doc,@id,@rev,'Sandbox',@customer,@device,@xml,@sha,@hash,@request,@report,'Validated');", cn, tx)
     ' Non-device documents store NULL, which is what the simplified branch of the existing-row
     ' check treats as 'another device'.
     archive.Parameters.Add("@device", SqlDbType.UniqueIdentifier).Value = If(signingDeviceId = Guid.Empty, DBNull.Value, CObj(signingDeviceId))
     archive.Parameters.Add("@customer", SqlDbType.VarChar, 12).Value = customerCategory
     archive.Parameters.Add("@doc", SqlDbType.UniqueIdentifier).Value = document
     archive.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = invoice.UUID
     archive.Parameters.Add("@rev", SqlDbType.Int).Value = invoice.Revision
     archive.Parameters.Add("@xml", SqlDbType.VarBinary, -1).Value = result.Xml
     archive.Parameters.Add("@sha", SqlDbType.Char, 64).Value = result.FileSha256
     archive.Parameters.Add("@hash", SqlDbType.VarChar, 44).Value = result.InvoiceHash
     archive.Parameters.Add("@request", SqlDbType.NVarChar, -1).Value = result.ApiRequest
     archive.Parameters.Add("@report", SqlDbType.NVarChar, -1).Value = result.Report
     archive.ExecuteNonQuery()
   End Using
    tx.Commit() : Return document
   End Using
  End Using
 End Function

 ''' <summary>
 ''' Builds one history table from whichever tables exist. Documents joined to their attempts and
 ''' SDK sample archives are combined with UNION ALL. If none of the tables exist an empty table
 ''' with no columns is returned, so callers must not assume any columns.
 ''' </summary>
 Friend Function History(ByVal uuid As Guid) As DataTable
  Using cn As New SqlConnection(connectionString)
   cn.Open()
   Dim sources As New List(Of String)
   Using check As New SqlCommand("SELECT OBJECT_ID(N'dbo.E_Invoice_Document_V1',N'U'), OBJECT_ID(N'dbo.E_Invoice_Attempt_V1',N'U'), OBJECT_ID(N'dbo.E_Invoice_SampleArchive_V1',N'U');", cn)
    Using reader As SqlDataReader = check.ExecuteReader()
     reader.Read()
     ' The document query needs both the document and the attempt tables. The LEFT JOIN keeps
     ' documents that have no attempts, with NULL attempt columns.
     If Not reader.IsDBNull(0) AndAlso Not reader.IsDBNull(1) Then sources.Add("SELECT d.DocumentID,d.RevisionNo,d.Environment,d.State,d.CreatedUtc,d.SubmittedUtc,d.CompletedUtc,d.FileSHA256,a.AttemptID,a.Operation,a.StartedUtc,a.FinishedUtc,a.HttpStatus,a.Outcome FROM dbo.E_Invoice_Document_V1 d LEFT JOIN dbo.E_Invoice_Attempt_V1 a ON a.DocumentID=d.DocumentID WHERE d.InvoiceUUID=@id")
     ' Constant and typed NULL columns give sample rows the same fourteen-column list as the
     ' document query, since UNION ALL matches columns by position.
     If Not reader.IsDBNull(2) Then sources.Add("SELECT DocumentID,RevisionNo,'SDK sample' AS Environment,'Validated' AS State,CreatedUtc,CAST(NULL AS datetime2) AS SubmittedUtc,CAST(NULL AS datetime2) AS CompletedUtc,FileSHA256, CAST(NULL AS uniqueidentifier) AS AttemptID,CAST(NULL AS varchar(20)) AS Operation,CAST(NULL AS datetime2) AS StartedUtc,CAST(NULL AS datetime2) AS FinishedUtc,CAST(NULL AS int) AS HttpStatus,CAST(NULL AS varchar(32)) AS Outcome FROM dbo.E_Invoice_SampleArchive_V1 WHERE InvoiceUUID=@id")
    End Using
   End Using
   If sources.Count = 0 Then Return New DataTable
   ' Newest revision first, then the newest document or attempt within it. The revision argument
   ' is unused, so 0 is passed.
   Return ReadTable(cn, Nothing, String.Join(" UNION ALL ", sources) & " ORDER BY RevisionNo DESC, CreatedUtc DESC, StartedUtc DESC;", uuid, 0)
  End Using
 End Function

 ''' <summary>
 ''' Lists sandbox devices for one company and branch. The encrypted credential column is not
 ''' selected.
 ''' </summary>
 Friend Function Devices(ByVal company As String, ByVal branch As String) As DataTable
  Dim result As New DataTable
  Using cn As New SqlConnection(connectionString),
     cmd As New SqlCommand("SELECT DeviceID,DeviceName,CompanyKey,BranchKey,SupplierVATNumber,CredentialKind,Environment,CredentialOwner,UpdatedUtc FROM dbo.E_Invoice_Device_V1 WHERE CompanyKey=@company AND BranchKey=@branch AND Environment='Sandbox' ORDER BY DeviceName,CredentialKind;", cn)
   cmd.Parameters.Add("@company", SqlDbType.NVarChar, 50).Value = company
   cmd.Parameters.Add("@branch", SqlDbType.NVarChar, 50).Value = branch
   Using adapter As New SqlDataAdapter(cmd) : adapter.Fill(result) : End Using
  End Using
  Return result
 End Function

 ''' <summary>
 ''' Saves manually entered sandbox credentials as a new device with a server-generated DeviceID.
 ''' Only Token and Secret are stored, encrypted for the current Windows user, whose SID becomes the
 ''' owner.
 ''' </summary>
 Friend Sub SaveDevice(ByVal company As String, ByVal branch As String, ByVal name As String, ByVal vat As String, ByVal kind As String, ByVal token As String, ByVal secret As String)
  If String.IsNullOrWhiteSpace(company) OrElse String.IsNullOrWhiteSpace(branch) OrElse
     String.IsNullOrWhiteSpace(name) OrElse String.IsNullOrWhiteSpace(token) OrElse
     String.IsNullOrWhiteSpace(secret) Then Throw New InvalidOperationException("Company, branch, device name, token and secret are required.")
  If kind <> "CCSID" AndAlso kind <> "PCSID" Then Throw New InvalidOperationException("Select CCSID or PCSID.")
  ' \A and \z anchor the whole string: 15 digits, starting with 2 and then 0, 1 or 2. Example:
  ' 220000000000001 passes; 230000000000001 or a 14-digit value fails.
  If Not System.Text.RegularExpressions.Regex.IsMatch(vat, "\A2[012][0-9]{13}\z") Then Throw New InvalidOperationException("Enter the supplier's 15-digit Bahrain VAT number.")
  NbrCredentials.CheckSandboxAuthorization(token, secret)
  CheckDeviceIdentity(company, branch, vat)
  Dim json As String = New JavaScriptSerializer().Serialize(New With {.Token = token, .Secret = secret})
  Dim bytes() As Byte = Encoding.UTF8.GetBytes(json), encrypted() As Byte
  Try
   ' These bytes equal CredentialEntropy, so ReadSandboxCredentials can decrypt the blob.
   encrypted = ProtectedData.Protect(bytes, Encoding.UTF8.GetBytes("DordaFen.NBR.Sandbox.V1"), DataProtectionScope.CurrentUser)
  Finally
   ' The plaintext JSON buffer is zeroed even if encryption throws.
   Array.Clear(bytes, 0, bytes.Length)
  End Try
  Using cn As New SqlConnection(connectionString),
      cmd As New SqlCommand("INSERT dbo.E_Invoice_Device_V1(DeviceID,CompanyKey,BranchKey,DeviceName,Environment,SupplierVATNumber,CredentialKind,ProtectedCredentials,CredentialOwner) VALUES(NEWID(),@company,@branch,@name,'Sandbox',@vat,@kind,@credentials,@owner);", cn)
   cmd.Parameters.Add("@company", SqlDbType.NVarChar, 50).Value = company
   cmd.Parameters.Add("@branch", SqlDbType.NVarChar, 50).Value = branch
   cmd.Parameters.Add("@name", SqlDbType.NVarChar, 100).Value = name
   cmd.Parameters.Add("@vat", SqlDbType.VarChar, 15).Value = vat
   cmd.Parameters.Add("@kind", SqlDbType.VarChar, 12).Value = kind
   cmd.Parameters.Add("@credentials", SqlDbType.VarBinary, -1).Value = encrypted
   cmd.Parameters.Add("@owner", SqlDbType.NVarChar, 200).Value = WindowsIdentity.GetCurrent().User.Value
   cn.Open() : cmd.ExecuteNonQuery()
  End Using
 End Sub

 ''' <summary>
 ''' Returns every company and branch record, ordered for display.
 ''' </summary>
 Friend Function CompanyBranches() As DataTable
  Dim result As New DataTable
  Using cn As New SqlConnection(connectionString),
      cmd As New SqlCommand("SELECT ComID,ComName,ComBranch,ComTaxNo,CRIdentifier,City,Street,CountryCode FROM dbo.CompanyTBL ORDER BY ComName,ComBranch,ComID;", cn)
   Using adapter As New SqlDataAdapter(cmd) : adapter.Fill(result) : End Using
  End Using
  Return result
 End Function

 ''' <summary>
 ''' Requires the company key to be an integer ComID. There must be a row for that ComID and branch
 ''' whose trimmed ComTaxNo equals the VAT exactly. No row makes ExecuteScalar return Nothing, which
 ''' also fails.
 ''' </summary>
 Friend Sub CheckDeviceIdentity(ByVal company As String, ByVal branch As String, ByVal vat As String)
  Dim companyId As Integer
  If Not Integer.TryParse(company, companyId) Then Throw New InvalidOperationException("Select the ERP company/branch record before setting up a device.")
  Using cn As New SqlConnection(connectionString),
      cmd As New SqlCommand("SELECT ComTaxNo FROM dbo.CompanyTBL WHERE ComID=@company AND ComBranch=@branch;", cn)
   cmd.Parameters.Add("@company", SqlDbType.Int).Value = companyId
   cmd.Parameters.Add("@branch", SqlDbType.VarChar, 50).Value = branch
   cn.Open()
   Dim source As Object = cmd.ExecuteScalar()
   If source Is Nothing OrElse Convert.ToString(source).Trim() <> vat Then Throw New InvalidOperationException("Device company, branch and VAT do not match the ERP master record. Load and select the correct record first.")
  End Using
 End Sub

 ''' <summary>
 ''' Refuses a device name already used by a sandbox device in the same company and branch, whatever
 ''' its credential kind.
 ''' </summary>
 Friend Sub RequireNewDevice(ByVal company As String, ByVal branch As String, ByVal name As String)
  Using cn As New SqlConnection(connectionString),
      cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.E_Invoice_Device_V1 WHERE CompanyKey=@company AND BranchKey=@branch AND DeviceName=@name AND Environment='Sandbox';", cn)
   cmd.Parameters.Add("@company", SqlDbType.NVarChar, 50).Value = company
   cmd.Parameters.Add("@branch", SqlDbType.NVarChar, 50).Value = branch
   cmd.Parameters.Add("@name", SqlDbType.NVarChar, 100).Value = name
   cn.Open()
   If CInt(cmd.ExecuteScalar()) <> 0 Then Throw New InvalidOperationException("This device name already exists. Resume its saved setup instead of generating another key, or use a different name for a different device.")
  End Using
 End Sub

 ''' <summary>
 ''' True once any compliance attempt by this device has outcome 'Compliant', across all documents.
 ''' </summary>
 Friend Function HasComplianceSuccess(ByVal deviceId As Guid) As Boolean
  Using cn As New SqlConnection(connectionString), cmd As New SqlCommand("SELECT COUNT(*) FROM dbo.E_Invoice_Attempt_V1 WHERE DeviceID=@id AND Operation='compliance' AND Outcome='Compliant';", cn)
   cmd.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = deviceId : cn.Open()
   Return CInt(cmd.ExecuteScalar()) > 0
  End Using
 End Function

 ''' <summary>
 ''' Stores the CCSID or PCSID received during onboarding under the session's device ID. The session
 ''' must be in the Received or Saved state for that kind. A repeat call with the same identity and
 ''' credentials leaves the row unchanged, while different credentials for an existing device are
 ''' refused instead of overwritten.
 ''' </summary>
 Friend Sub SaveOnboardedDevice(ByVal data As NbrOnboardingData, ByVal kind As String)
  data.ValidateIdentity()
  ' Accepted pairs: CCSID with CCSIDReceived or CCSIDSaved, and PCSID with PCSIDReceived or
  ' PCSIDSaved. Any other kind always fails.
  If (kind = "CCSID" AndAlso Not data.State = "CCSIDReceived" AndAlso Not data.State = "CCSIDSaved") OrElse
     (kind = "PCSID" AndAlso Not data.State = "PCSIDReceived" AndAlso Not data.State = "PCSIDSaved") OrElse
     (kind <> "CCSID" AndAlso kind <> "PCSID") Then Throw New InvalidOperationException("No verified credentials of this type are ready to save.")
  Dim token As String = If(kind = "CCSID", data.CCSIDToken, data.PCSIDToken)
  Dim secret As String = If(kind = "CCSID", data.CCSIDSecret, data.PCSIDSecret)
  Dim request As String = If(kind = "CCSID", data.ComplianceRequestID, data.ProductionRequestID)
  Dim device As Guid = If(kind = "CCSID", data.CCSIDDeviceID, data.PCSIDDeviceID)
  NbrCredentials.CheckSandboxAuthorization(token, secret)
  CheckDeviceIdentity(data.CompanyKey, data.BranchKey, data.SupplierVAT)
  Dim values As New Dictionary(Of String, String)
  values.Add("Token", token)
  values.Add("Secret", secret)
  values.Add("RequestID", request)
  ' The session ID is stored in D format, which CheckComplianceSession parses back to link the
  ' device to this session.
  values.Add("SessionID", data.SessionID.ToString("D"))
  Dim jsonBytes() As Byte = Encoding.UTF8.GetBytes(New JavaScriptSerializer().Serialize(values)), encrypted() As Byte
  Try
   ' Encrypted before the transaction opens. When the device already exists, this blob is not
   ' used.
   encrypted = ProtectedData.Protect(jsonBytes, Encoding.UTF8.GetBytes("DordaFen.NBR.Sandbox.V1"), DataProtectionScope.CurrentUser)
  Finally
   Array.Clear(jsonBytes, 0, jsonBytes.Length)
  End Try
  Using cn As New SqlConnection(connectionString)
   cn.Open()
   Using tx As SqlTransaction = cn.BeginTransaction(IsolationLevel.Serializable)
    ' The device row is locked until commit, so two concurrent saves of the same device cannot
    ' both insert.
    Dim rows As DataTable = ReadTable(cn, tx, "SELECT * FROM dbo.E_Invoice_Device_V1 WITH(UPDLOCK,HOLDLOCK) WHERE DeviceID=@id;", device, 0)
    If rows.Rows.Count > 0 Then
     Dim row As DataRow = rows.Rows(0)
     ' The existing row's full identity, including kind and sandbox environment, must match the
     ' session before its secret is even decrypted.
     If CStr(row("CompanyKey")) <> data.CompanyKey OrElse CStr(row("BranchKey")) <> data.BranchKey OrElse
      CStr(row("DeviceName")) <> data.DeviceName OrElse CStr(row("CredentialKind")) <> kind OrElse
      CStr(row("SupplierVATNumber")) <> data.SupplierVAT OrElse CStr(row("Environment")) <> "Sandbox" Then Throw New InvalidOperationException("Existing device identity does not match the saved onboarding session.")
     ' Decryption only works for the Windows account that saved the row; for any other account it
     ' throws.
     Dim existing() As Byte = ProtectedData.Unprotect(CType(row("ProtectedCredentials"), Byte()), Encoding.UTF8.GetBytes("DordaFen.NBR.Sandbox.V1"), DataProtectionScope.CurrentUser)
     Try
      Dim old As Dictionary(Of String, String) = New JavaScriptSerializer().Deserialize(Of Dictionary(Of String, String))(Encoding.UTF8.GetString(existing))
      ' Matching credentials mean the device was already saved, so nothing is written and the
      ' commit below is a no-op.
      If old("Token") <> token OrElse old("Secret") <> secret Then Throw New InvalidOperationException("Different credentials already exist for this device. They have not been overwritten.")
     Finally
      Array.Clear(existing, 0, existing.Length)
     End Try
    Else
   Using save As New SqlCommand("INSERT dbo.E_Invoice_Device_V1(DeviceID,CompanyKey,BranchKey,DeviceName,Environment,SupplierVATNumber,CredentialKind,ProtectedCredentials,CredentialOwner) VALUES(@id,@company,@branch,@name,'Sandbox',@vat,@kind,@credentials,@owner);", cn, tx)
    save.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = device
    save.Parameters.Add("@company", SqlDbType.NVarChar, 50).Value = data.CompanyKey
    save.Parameters.Add("@branch", SqlDbType.NVarChar, 50).Value = data.BranchKey
    save.Parameters.Add("@name", SqlDbType.NVarChar, 100).Value = data.DeviceName
    save.Parameters.Add("@vat", SqlDbType.VarChar, 15).Value = data.SupplierVAT
    save.Parameters.Add("@kind", SqlDbType.VarChar, 12).Value = kind
    save.Parameters.Add("@credentials", SqlDbType.VarBinary, -1).Value = encrypted
    save.Parameters.Add("@owner", SqlDbType.NVarChar, 200).Value = WindowsIdentity.GetCurrent().User.Value
    save.ExecuteNonQuery()
   End Using
    End If
    tx.Commit()
   End Using
  End Using
 End Sub

 ''' <summary>
 ''' Submits using the real API sender. SubmitUsingAsync accepts the sender as a delegate, so a
 ''' different sender can be supplied without changing the database steps.
 ''' </summary>
 Friend Function SubmitAsync(ByVal documentId As Guid, ByVal deviceId As Guid,
      ByVal complianceOnly As Boolean) As Task(Of NbrApiReply)
  Return SubmitUsingAsync(documentId, deviceId, complianceOnly,
      New Func(Of String, String, String, String, Threading.CancellationToken, Task(Of NbrApiReply))(AddressOf NbrApi.InvoiceAsync))
 End Function

 ''' <summary>
 ''' Throws when this document has already passed compliance with this device, so a repeat
 ''' compliance run is blocked.
 ''' </summary>
 Private Shared Sub RequirePendingCompliance(ByVal cn As SqlConnection,
      ByVal tx As SqlTransaction, ByVal documentId As Guid, ByVal deviceId As Guid)
  Using cmd As New SqlCommand("SELECT TOP (1) 1 FROM dbo.E_Invoice_Attempt_V1 WHERE DocumentID=@id AND DeviceID=@device AND Operation='compliance' AND Outcome='Compliant';", cn, tx)
   cmd.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = documentId
   cmd.Parameters.Add("@device", SqlDbType.UniqueIdentifier).Value = deviceId
   If cmd.ExecuteScalar() IsNot Nothing Then Throw New InvalidOperationException("This revision already passed sandbox compliance with this device. Open History to view the result.")
  End Using
 End Sub

 ''' <summary>
 ''' The device must belong to the invoice's company, branch and supplier VAT. Compliance needs a
 ''' CCSID device, and clearance needs a PCSID device.
 ''' </summary>
 Private Shared Sub CheckSubmissionDevice(ByVal device As DataRow, ByVal header As DataRow, ByVal complianceOnly As Boolean)
  If CStr(device("CompanyKey")) <> CStr(header("SourceCompanyKey")) OrElse
      CStr(device("BranchKey")) <> CStr(header("SourceBranchKey")) OrElse
      CStr(device("SupplierVATNumber")) <> CStr(header("SupplierVATNumber")) Then _
      Throw New InvalidOperationException("Device company, branch and supplier VAT number must match the invoice.")
  If CStr(device("CredentialKind")) <> If(complianceOnly, "CCSID", "PCSID") Then _
      Throw New InvalidOperationException("Compliance requires CCSID credentials; clearance requires PCSID credentials.")
 End Sub

 ''' <summary>
 ''' Decrypts and parses a device's credential JSON and checks the sandbox token and secret. The
 ''' plaintext bytes are zeroed even when parsing or the check throws. A blob without Token or
 ''' Secret keys makes the dictionary lookup throw.
 ''' </summary>
 Private Shared Function ReadSandboxCredentials(ByVal device As DataRow) As Dictionary(Of String, String)
  Dim plain() As Byte = ProtectedData.Unprotect(CType(device("ProtectedCredentials"), Byte()),
      Encoding.UTF8.GetBytes("DordaFen.NBR.Sandbox.V1"), DataProtectionScope.CurrentUser)
  Try
   Dim credentials As Dictionary(Of String, String) = New JavaScriptSerializer().Deserialize(Of
       Dictionary(Of String, String))(Encoding.UTF8.GetString(plain))
   NbrCredentials.CheckSandboxAuthorization(credentials("Token"), credentials("Secret"))
   Return credentials
  Finally
   Array.Clear(plain, 0, plain.Length)
  End Try
 End Function

 ''' <summary>
 ''' Reads the fingerprint of the certificate embedded in the signed XML. The fingerprint must
 ''' differ from the fixed value listed below and equal the connected compliance certificate's
 ''' fingerprint for this VAT. When an expected fingerprint is given, it must equal that too.
 ''' </summary>
 Private Shared Sub CheckComplianceSignature(ByVal xml() As Byte,
      ByVal credentials As Dictionary(Of String, String), ByVal vat As String,
      ByVal Optional expectedFingerprint As String = Nothing)
  Dim actual As String = NbrSdk.EmbeddedCertificateSha256(NbrXml.ReadSafe(xml))
  If actual = "6fb39dae801bc2b07c4066e12b0fad9fbaa48c69189cd6d3c146f85962bd1059" OrElse
        actual <> NbrCredentials.ComplianceCertificateSha256(credentials, vat) OrElse
      (expectedFingerprint IsNot Nothing AndAlso actual <> expectedFingerprint) Then _
      Throw New IO.InvalidDataException("The archived invoice must be signed with this company's connected compliance certificate.")
 End Sub

 Private Sub FinishAttempt(ByVal documentId As Guid, ByVal attemptId As Guid, ByVal reply As NbrApiReply)
  Using cn As New SqlConnection(connectionString)
   cn.Open()
   Using tx As SqlTransaction = cn.BeginTransaction()
    Using cmd As New SqlCommand("UPDATE dbo.E_Invoice_Attempt_V1 SET FinishedUtc=SYSUTCDATETIME(),HttpStatus=@http,ResponseBody=@body,ResponseSHA256=@responseHash,Outcome=@outcome WHERE AttemptID=@attempt AND FinishedUtc IS NULL; IF @@ROWCOUNT<>1 THROW 51000,'Submission result is already recorded or missing.',1; UPDATE dbo.E_Invoice_Document_V1 SET State=@state,CompletedUtc=SYSUTCDATETIME(),ReturnedXml=@xml,ReturnedSHA256=@xmlHash,QRCode=@qr WHERE DocumentID=@doc AND State='Sending'; IF @@ROWCOUNT<>1 THROW 51000,'Submission state changed unexpectedly.',1;", cn, tx)
     cmd.Parameters.Add("@attempt", SqlDbType.UniqueIdentifier).Value = attemptId
     cmd.Parameters.Add("@doc", SqlDbType.UniqueIdentifier).Value = documentId
     ' Status 0 means no HTTP status was received and is stored as NULL.
     cmd.Parameters.Add("@http", SqlDbType.Int).Value = If(reply.HttpStatus = 0, CObj(DBNull.Value), reply.HttpStatus)
     cmd.Parameters.Add("@body", SqlDbType.NVarChar, -1).Value = reply.Body
     ' The response hash covers the UTF-8 bytes of the body exactly as stored.
     cmd.Parameters.Add("@responseHash", SqlDbType.Char, 64).Value = NbrSdk.Sha256(Encoding.UTF8.GetBytes(reply.Body))
     cmd.Parameters.Add("@outcome", SqlDbType.VarChar, 32).Value = reply.Outcome
     ' Example: outcome 'Compliant' puts the document back to 'Validated', where
     ' RequirePendingCompliance blocks another compliance run with the same device. Any other
     ' outcome, such as 'Rejected' or 'Unknown', becomes the document state as is.
     cmd.Parameters.Add("@state", SqlDbType.VarChar, 32).Value = If(reply.Outcome = "Compliant", "Validated", reply.Outcome)
     cmd.Parameters.Add("@xml", SqlDbType.VarBinary, -1).Value = If(reply.ReturnedXml Is Nothing, CObj(DBNull.Value), reply.ReturnedXml)
     cmd.Parameters.Add("@xmlHash", SqlDbType.Char, 64).Value = If(reply.ReturnedXml Is Nothing, CObj(DBNull.Value), NbrSdk.Sha256(reply.ReturnedXml))
     cmd.Parameters.Add("@qr", SqlDbType.NVarChar, -1).Value = If(reply.QRCode Is Nothing, DBNull.Value, CType(reply.QRCode, Object))
     cmd.ExecuteNonQuery() : End Using
    tx.Commit() : End Using
  End Using
 End Sub

 ''' <summary>
 ''' Submits in three phases. First, one serializable transaction locks the invoice, rechecks the
 ''' archive, source voucher, device and stored request, inserts an attempt row and marks the
 ''' document 'Sending', then commits. Second, the sender is called with no transaction held. Third,
 ''' FinishAttempt stores the reply. Because 'Sending' is committed before the network call, a crash
 ''' or lost reply leaves the invoice blocked from resending rather than sent twice.
 ''' </summary>
 Friend Async Function SubmitUsingAsync(ByVal documentId As Guid, ByVal deviceId As Guid, ByVal complianceOnly As Boolean, ByVal sendInvoice As Func(Of String, String, String, String, Threading.CancellationToken, Task(Of NbrApiReply))) As Task(Of NbrApiReply)
  Dim attempt As Guid = Guid.NewGuid(), invoiceId As Guid, operation As String, apiRequest As String, token As String, secret As String, reply As NbrApiReply
  Using cn As New SqlConnection(connectionString)
   cn.Open()
   ' The invoice UUID is read without a lock only to build the lock key. The locked read below
   ' checks it again.
   Using cmd As New SqlCommand("SELECT InvoiceUUID FROM dbo.E_Invoice_Document_V1 WHERE DocumentID=@id;", cn)
    cmd.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = documentId
    Dim found As Object = cmd.ExecuteScalar()
    If found Is Nothing OrElse found Is DBNull.Value Then Throw New InvalidOperationException("Validate and archive the invoice before submitting.")
    invoiceId = CType(found, Guid)
   End Using
   Using tx As SqlTransaction = cn.BeginTransaction(IsolationLevel.Serializable)
   LockInvoice(cn, tx, invoiceId)
   Dim rows As DataTable = ReadTable(cn, tx, "SELECT d.*,h.SourceCompanyKey,h.SourceBranchKey,h.SupplierVATNumber,h.TransactionTypeCode,h.InvoiceTypeCode,h.PrepaidAmount,h.ERP_Branch,h.ERP_VoucherType,h.ERP_Voucher,h.ERP_VcNumber FROM dbo.E_Invoice_Document_V1 d WITH(UPDLOCK,HOLDLOCK) JOIN dbo.E_Invoice_Header_V1 h ON h.InvoiceUUID=d.InvoiceUUID AND h.RevisionNo=d.RevisionNo WHERE d.DocumentID=@id;", documentId, 0)
   If rows.Rows.Count <> 1 Then Throw New InvalidOperationException("Validate and archive the invoice before submitting.")
   Dim document As DataRow = rows.Rows(0)
   If CType(document("InvoiceUUID"), Guid) <> invoiceId Then Throw New InvalidOperationException("The archived invoice identity changed. Reload before continuing.")
   ' Rechecks that this document's revision is still the latest with no unresolved submission, and
   ' that the ERP source voucher is still current and complete.
   RequireEditable(cn, tx, invoiceId, CInt(document("RevisionNo"))) : RequireCurrentSource(cn, tx, document)
   ' Only 'Validated' or 'Rejected' documents may be sent. Any 'Sending', 'Unknown' or accepted
   ' state stops here.
   If CStr(document("State")) <> "Validated" AndAlso CStr(document("State")) <> "Rejected" Then Throw New InvalidOperationException("This invoice already has an accepted or unresolved attempt. It cannot be sent again.")
   Dim xml() As Byte = CType(document("XmlBytes"), Byte())
   ' Detects archived XML that no longer matches the hash stored when it was archived.
   If NbrSdk.Sha256(xml) <> CStr(document("FileSHA256")) Then Throw New IO.InvalidDataException("Archived invoice integrity check failed.")
   Dim archivedTransaction As String = CStr(document("TransactionTypeCode"))
   ' Any transaction code starting with 02 counts as a simplified compliance sale and must be
   ' exactly 0200000000 with type 388, sent as compliance only, by the device that signed it, and
   ' not yet compliant with it.
   Dim complianceSale As Boolean = archivedTransaction.StartsWith("02", StringComparison.Ordinal)
   If complianceSale Then
    RequireSimplifiedComplianceSale(document)
    If Not complianceOnly Then Throw New InvalidOperationException("Select Compliance test only for this simplified sandbox invoice.")
    If document.IsNull("DeviceID") OrElse CType(document("DeviceID"), Guid) <> deviceId Then Throw New InvalidOperationException("Select the CCSID device that signed this archived invoice.")
    RequirePendingCompliance(cn, tx, documentId, deviceId)
   ElseIf archivedTransaction <> "0100000000" AndAlso archivedTransaction <> "0100010000" Then
    Throw New InvalidOperationException("This submission path requires ordinary domestic or export sales. Special-case issuer/approval mappings must be completed and tested before sending this transaction type.")
   End If
   ' The invoice hash embedded in the XML must be present and equal to the stored hash, which the
   ' request check below also compares.
   Dim digest As XElement = NbrXml.InvoiceDigest(NbrXml.ReadSafe(xml))
   If digest Is Nothing OrElse digest.Value = "" OrElse digest.Value <> CStr(document("InvoiceHash")) Then _
    Throw New IO.InvalidDataException("This archive lacks a matching embedded invoice hash. Save a new preparation revision, validate it and archive it before submission.")
   ' Clearance is limited to type 388 invoices with no prepaid amount. Compliance-only runs skip
   ' this check.
   If Not complianceOnly AndAlso (CStr(document("InvoiceTypeCode")) <> "388" OrElse CDec(document("PrepaidAmount")) <> 0D) Then
    Throw New InvalidOperationException("Credit/debit notes and applied advances can be prepared and checked offline. Their original-document and allocation integration must be completed before clearance is enabled.")
   End If
   If Convert.ToString(document("CustomerCategory")) = "" Then Throw New InvalidOperationException("Review the customer category and archive a new preparation revision before submission.")
   operation = If(complianceOnly, "compliance", "clearance")
   ' Under Serializable isolation this read keeps its shared locks until commit, even without
   ' hints.
   Dim credentialRows As DataTable = ReadTable(cn, tx, "SELECT * FROM dbo.E_Invoice_Device_V1 WHERE DeviceID=@id AND Environment='Sandbox';", deviceId, 0)
   If credentialRows.Rows.Count <> 1 Then Throw New InvalidOperationException("Select a sandbox device for this company and branch.")
   Dim credentialRow As DataRow = credentialRows.Rows(0)
   CheckSubmissionDevice(credentialRow, document, complianceOnly)
   Dim credentials As Dictionary(Of String, String) = ReadSandboxCredentials(credentialRow)
    ' Simplified archives are checked again against the device's connected compliance certificate
    ' before sending.
    If complianceSale Then CheckComplianceSignature(xml, credentials,
      CStr(document("SupplierVATNumber")))
   token = credentials("Token") : secret = credentials("Secret")
   ' The stored request embeds the base64 XML, so the JSON length limit is raised to 20,000,000
   ' characters before parsing.
   apiRequest = CStr(document("ApiRequest")) : Dim request As Dictionary(Of String, Object) = (New JavaScriptSerializer() With {.MaxJsonLength = 20000000}).Deserialize(Of Dictionary(Of String, Object))(apiRequest)
   ' The stored request's uuid, decoded invoice bytes and invoiceHash must all match the archived
   ' document. Otherwise a different invoice could be sent under this document.
   If Guid.Parse(Convert.ToString(request("uuid"))) <> invoiceId OrElse
      NbrSdk.Sha256(Convert.FromBase64String(Convert.ToString(request("invoice")))) <> CStr(document("FileSHA256")) OrElse
      Convert.ToString(request("invoiceHash")) <> CStr(document("InvoiceHash")) Then Throw New IO.InvalidDataException("Archived request does not match its invoice/hash.")
   ' Inserts the attempt row and marks the document 'Sending' in the same transaction.
   ' FinishAttempt later requires exactly this state.
   Using mark As New SqlCommand("INSERT dbo.E_Invoice_Attempt_V1(AttemptID,DocumentID,DeviceID,Operation) VALUES(@attempt,@doc,@device,@op); UPDATE dbo.E_Invoice_Document_V1 SET State='Sending',DeviceID=@device,SubmittedUtc=SYSUTCDATETIME() WHERE DocumentID=@doc;", cn, tx)
    mark.Parameters.Add("@attempt", SqlDbType.UniqueIdentifier).Value = attempt : mark.Parameters.Add("@doc", SqlDbType.UniqueIdentifier).Value = documentId : mark.Parameters.Add("@device", SqlDbType.UniqueIdentifier).Value = deviceId : mark.Parameters.Add("@op", SqlDbType.VarChar, 20).Value = operation : mark.ExecuteNonQuery() : End Using
   tx.Commit()
   End Using
  End Using
  Try
   ' The call runs without a cancellation token, and ConfigureAwait(False) lets it continue on any
   ' thread.
   reply = Await sendInvoice(operation, apiRequest, token, secret, Threading.CancellationToken.None).
       ConfigureAwait(False)
   NbrApi.InterpretInvoiceReply(reply, operation, invoiceId)
  Catch ex As Exception
   ' Any failure in sending or interpreting the reply becomes an 'Unknown' outcome with an empty
   ' body. FinishAttempt then sets the document to 'Unknown', which RequireEditable and the state
   ' check above both block from resending.
   reply = New NbrApiReply() With {.Outcome = "Unknown", .Body = "",
       .Message = "The submission outcome is unknown. Check with NBR before retrying. " &
        ex.GetType().Name}
  Finally
   ' Drops this method's references to the credentials once the call has finished, whatever its
   ' result.
   token = Nothing : secret = Nothing
  End Try
  Try
   FinishAttempt(documentId, attempt, reply)
  Catch ex As Exception
   ' When the reply cannot be recorded, the attempt ID, document ID, status, body and outcome are
   ' written as JSON into a private Recovery folder. The file is named with the attempt ID as 32
   ' hex digits plus .bin and is encrypted for the current Windows user with no extra entropy.
   Dim recoveryFolder As String = IO.Path.Combine(NbrConfiguration.StorageFolder, "Recovery")
   NbrConfiguration.EnsurePrivateFolder(recoveryFolder)
   Dim recoveryBytes() As Byte = Encoding.UTF8.GetBytes(
       (New JavaScriptSerializer() With {.MaxJsonLength = 20000000}).Serialize(
       New With {.AttemptID = attempt, .DocumentID = documentId,
       .HttpStatus = reply.HttpStatus, .Body = reply.Body, .Outcome = reply.Outcome}))
   Try
    File.WriteAllBytes(Path.Combine(recoveryFolder, attempt.ToString("N") & ".bin"),
        ProtectedData.Protect(recoveryBytes, Nothing, DataProtectionScope.CurrentUser))
   Finally
    Array.Clear(recoveryBytes, 0, recoveryBytes.Length)
   End Try
   ' The original database error is kept as the inner exception. The document stays 'Sending', so
   ' this submission cannot be resent.
   Throw New InvalidOperationException("The response could not be saved to ERP. A protected recovery copy was retained. The database remains Sending; do not resend. Restore the response with administrator assistance.", ex)
  End Try
  Return reply
 End Function
End Class
End Namespace
