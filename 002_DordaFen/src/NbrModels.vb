' Stores the location of an external SDK and the state of one device's certificate onboarding.
' NbrConfiguration keeps a single SdkRoot value in settings.xml, inside a per-user local
' application data folder whose access is limited to the current user and LocalSystem.
' NbrOnboardingData holds a device's identity fields, keys, request IDs and issued tokens.
' ValidateIdentity checks those fields, CsrProperties turns them into key=value lines, and
' CanRequest uses the State string to decide which request is allowed next. NbrOnboardingAttempt
' records one request's operation, start time, HTTP status, body and outcome.
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.Text.RegularExpressions
Imports System.Xml.Linq

Namespace Global.DordaFen
Friend NotInheritable Class NbrConfiguration
    Friend SdkRoot As String = ""

    Friend Shared ReadOnly Property StorageFolder As String
        Get
            Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DordaFen", "NBR")
        End Get
    End Property

    Friend Shared ReadOnly Property OnboardingFolder As String
        Get
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Onboarding")
        End Get
    End Property

    Friend Shared Function Load() As NbrConfiguration
        Dim configuration As New NbrConfiguration
        Dim path As String = IO.Path.Combine(StorageFolder, "settings.xml")
        ' When settings.xml is absent, SdkRoot stays the empty string. An existing but malformed
        ' file makes XDocument.Load throw.
        If IO.File.Exists(path) Then configuration.SdkRoot = CStr(XDocument.Load(path).Root.Element("SdkRoot"))
        Return configuration
    End Function

    Friend Sub Save()
        If Not IO.File.Exists(IO.Path.Combine(SdkRoot, "Lib\win-x64\e-invoice-net.exe")) Then
            Throw New InvalidOperationException("Select the extracted NBR .NET SDK folder containing Lib and Data.")
        End If
        ' The access rules are reapplied on every save, not only when the folder is first created.
        EnsurePrivateFolder(StorageFolder)
        Dim document As New XDocument(New XElement("NbrSettings", New XElement("SdkRoot", IO.Path.GetFullPath(SdkRoot))))
        Dim path As String = IO.Path.Combine(StorageFolder, "settings.xml")
        ' The temporary file sits in the same folder, so Replace or Move swaps the whole file in
        ' at once. Readers then see either the old settings or the new ones, never a half-written
        ' file.
        Dim temp As String = IO.Path.Combine(StorageFolder, Guid.NewGuid().ToString("N") & ".xml")
        Try
            document.Save(temp)
            ' Passing Nothing as the backup name means Replace keeps no copy of the previous
            ' settings.
            If IO.File.Exists(path) Then IO.File.Replace(temp, path, Nothing) Else IO.File.Move(temp, path)
        Finally
            ' This runs on success and on failure, so a temporary file left behind by a failed
            ' Replace or Move is removed.
            If IO.File.Exists(temp) Then IO.File.Delete(temp)
        End Try
    End Sub

    Friend Shared Sub EnsurePrivateFolder(path As String)
        IO.Directory.CreateDirectory(path)
        IO.Directory.SetAccessControl(path, PrivateFolderSecurity())
    End Sub

    Private Shared Function PrivateFolderSecurity() As DirectorySecurity
        Dim security As New DirectorySecurity()
        ' Inherited rules are blocked and not copied, so only the two rules added below apply. The
        ' inherit flags extend them to the folder's files and subfolders.
        security.SetAccessRuleProtection(True, False)
        security.AddAccessRule(New FileSystemAccessRule(WindowsIdentity.GetCurrent().User, FileSystemRights.FullControl, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow))
        security.AddAccessRule(New FileSystemAccessRule(New SecurityIdentifier(WellKnownSidType.LocalSystemSid, Nothing), FileSystemRights.FullControl, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow))
        Return security
    End Function

    Friend Shared Sub EnsureOnboardingFolder(folder As String)
        Try
            ' The folder is created with the private rules. Unlike EnsurePrivateFolder, no
            ' separate SetAccessControl call follows, and an access failure is rethrown with the
            ' folder path and the original exception inside.
            IO.Directory.CreateDirectory(folder, PrivateFolderSecurity())
        Catch ex As UnauthorizedAccessException
            Throw New UnauthorizedAccessException("Set up a writable Onboarding folder for this Windows user at " & folder, ex)
        End Try
    End Sub
End Class

Friend NotInheritable Class NbrOnboardingData
    ''' <summary>
    ''' Every new instance gets a fresh session ID and separate device IDs for the CCSID and PCSID
    ''' stages.
    ''' </summary>
    Public Property SessionID As Guid = Guid.NewGuid()
    Public Property CCSIDDeviceID As Guid = Guid.NewGuid()
    Public Property PCSIDDeviceID As Guid = Guid.NewGuid()
    Public Property CompanyKey As String = ""
    Public Property BranchKey As String = ""
    Public Property DeviceName As String = ""
    Public Property SupplierVAT As String = ""
    Public Property CommonName As String = ""
    Public Property SerialNumber As String = ""
    Public Property Organization As String = ""
    Public Property OrganizationUnit As String = ""
    Public Property Location As String = ""
    Public Property SubCR As String = ""
    Public Property SimplifiedRequested As Boolean
    Public Property Csr As String = ""
    Public Property PrivateKey As String = ""
    ''' <summary>
    ''' CanRequest accepts a compliance request in this starting state.
    ''' </summary>
    Public Property State As String = "Ready"
    Public Property ComplianceRequestID As String = ""
    Public Property ProductionRequestID As String = ""
    Public Property CCSIDToken As String = ""
    Public Property CCSIDSecret As String = ""
    Public Property PCSIDToken As String = ""
    Public Property PCSIDSecret As String = ""
    Public Property Attempts As New List(Of NbrOnboardingAttempt)

    Friend Sub ValidateIdentity()
        For Each value In {CompanyKey, BranchKey}
            ' Each key must be non-blank and at most 50 characters.
            If String.IsNullOrWhiteSpace(value) OrElse value.Length > 50 Then Throw New InvalidOperationException("Select the ERP company and branch.")
        Next
        If String.IsNullOrWhiteSpace(DeviceName) OrElse DeviceName.Length > 100 Then Throw New InvalidOperationException("Enter a device name up to 100 characters.")
        ' The value must be 15 digits: a 2, then 0, 1 or 2, then twelve digits, then a final 2.
        ' For example 210123456789012 passes and 230123456789012 fails.
        If Not Regex.IsMatch(SupplierVAT, "\A2[012][0-9]{12}2\z") Then Throw New InvalidOperationException("Device VAT must be 15 digits, start with 20, 21 or 22, and end with 2.")
        For Each value In {CommonName, Organization, Location}
            ' A value fails if it is blank, longer than 127 characters, or contains a listed
            ' character. The pattern also rejects backslash and =, which the message does not
            ' mention.
            If Not (Not String.IsNullOrWhiteSpace(value) AndAlso value.Length <= 127) OrElse Regex.IsMatch(value, "[!@#$%&*_\\=\r\n\t]") Then Throw New InvalidOperationException("Device common name, legal name and location are required (maximum 127 characters; no ! @ # $ % & * _ or line breaks).")
        Next
        ' For example 1-Acme|2-v1|3-0001 passes. Each segment must be non-empty and free of |, =,
        ' backslash and line breaks.
        If SerialNumber.Length > 127 OrElse Not Regex.IsMatch(SerialNumber, "\A1-[^|=\\\r\n]+\|2-[^|=\\\r\n]+\|3-[^|=\\\r\n]+\z") Then _
            Throw New InvalidOperationException("Serial number must use 1-provider|2-version|3-unique-device format.")
        If SubCR.Length > 127 OrElse Not Regex.IsMatch(SubCR, "\A[0-9]+-[0-9]+\z") Then Throw New InvalidOperationException("Enter the actual branch Sub-CR, including its hyphen (for example 123456-1).")
        ' When the VAT starts with 21, the organization unit must be either 10 digits starting 20
        ' or 22, such as 2212345678, or a 15-digit VAT of that kind ending in 2.
        If SupplierVAT.StartsWith("21", StringComparison.Ordinal) AndAlso Not Regex.IsMatch(OrganizationUnit, "\A(?:2[02][0-9]{8}|2[02][0-9]{12}2)\z") Then _
            Throw New InvalidOperationException("For a VAT group, enter the member TIN or representative VAT number in Organization unit.")
        If OrganizationUnit.Length > 127 OrElse Regex.IsMatch(OrganizationUnit, "[\\=\r\n\t]") Then Throw New InvalidOperationException("Invalid organization unit.")
    End Sub

    Friend Function CsrProperties() As String
        ' Validation runs first, and it rejects = and line breaks in the free-text fields. That
        ' keeps every property on exactly one CRLF-separated key=value line.
        ValidateIdentity()
        Return String.Join(vbCrLf, {
            "csr.common.name=" & CommonName,
            "csr.serial.number=" & SerialNumber,
            "csr.organization.identifier=" & SupplierVAT,
            "csr.organization.unit.name=" & OrganizationUnit,
            "csr.organization.name=" & Organization,
            "csr.country.name=BH",
            "csr.invoice.type=" & If(SimplifiedRequested, "11000", "10000"),
            "csr.location.address=" & Location,
            "csr.sub.cr=" & SubCR
        })
    End Function

    Friend Sub RequireContext(company As String, branch As String, vat As String, name As String)
        ' All four values must match, so a saved device cannot be reused under another company,
        ' branch, VAT number or name.
        If CompanyKey <> company OrElse BranchKey <> branch OrElse SupplierVAT <> vat OrElse DeviceName <> name Then
            Throw New InvalidOperationException("This saved device belongs to different company/branch/VAT/name details. Restore its context or start a separate device setup.")
        End If
    End Sub

    Friend Function CanRequest(operation As String) As Boolean
        ' Compliance is allowed from Ready or CCSIDRejected, and production from CCSIDSaved or
        ' PCSIDRejected. Any other operation or state returns False.
        If operation = "compliance" AndAlso (State = "Ready" OrElse State = "CCSIDRejected") Then Return True
        Return operation = "production" AndAlso (State = "CCSIDSaved" OrElse State = "PCSIDRejected")
    End Function
End Class

Friend NotInheritable Class NbrOnboardingAttempt
    Public Property Operation As String
    Public Property StartedUtc As DateTime
    Public Property HttpStatus As Integer
    Public Property Body As String = ""
    Public Property Outcome As String = "Sending"
End Class
End Namespace
