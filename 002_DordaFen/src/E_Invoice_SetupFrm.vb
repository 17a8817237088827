' Drives the e-invoice device setup screen: the operator picks an ERP company and branch,
' generates a device key and CSR locally, requests sandbox credentials from NBR and stores what is
' issued. The handlers share four fields. The store must be set by Configure before any database
' action runs. The busy flag blocks overlapping async work. The bindingMasters flag mutes combo
' events during rebinding. The single deviceSession, once created or resumed, locks the identity
' fields and decides which buttons UpdateDeviceState enables. The usual order is Load master
' records, Generate CSR, Request CCSID, then Save issued credentials, with Resume reopening a
' saved session file at any point.
Imports System.Text.RegularExpressions

Namespace Global.DordaFen
Public Class E_Invoice_SetupFrm
    ''' <summary>
    ''' Created only in Configure; every handler that touches the database returns at once while
    ''' this is Nothing, so Configure must run before the form is used.
    ''' </summary>
    Private store As NbrStore
    ''' <summary>
    ''' Changed only through SetBusy; Async Sub handlers can be clicked again while awaiting, so
    ''' each one returns early when this is True.
    ''' </summary>
    Private busy As Boolean
    ''' <summary>
    ''' True only while code changes MasterCombo itself, so SelectedIndexChanged does not copy a
    ''' half-bound row into the identity fields.
    ''' </summary>
    Private bindingMasters As Boolean
    ''' <summary>
    ''' The one open onboarding session; while it is not Nothing the identity fields are locked, and
    ''' it is disposed whenever it is replaced or the form closes.
    ''' </summary>
    Private deviceSession As NbrOnboardingSession

#Region "Initialization and readiness"

    ''' <summary>
    ''' Opens the setup form with the connection and tax identity selected in the main ERP screen.
    ''' </summary>
    Friend Sub Configure(ByVal connection As String, ByVal company As String, ByVal branch As String, ByVal vat As String)
        ' A new store replaces any earlier one, so calling Configure again switches the connection
        ' for every later operation.
        store = New NbrStore(connection)
        CompanyText.Text = company
        BranchText.Text = branch
        VATText.Text = vat
    End Sub

    ''' <summary>
    ''' Loads configured or discovered local definitions and the current readiness notes.
    ''' </summary>
    Private Sub Setup_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Skips configuration loading when the form is hosted by the designer.
        If DesignMode Then Return
        Try
            ' Only the SDK folder is read here; a load failure is reported, but the rest of Load
            ' still runs.
            SdkFolderText.Text = NbrConfiguration.Load().SdkRoot
            ' Index 0 selects the first credential kind; SaveDeviceButton_Click later reads
            ' KindCombo.Text, not the index.
            KindCombo.SelectedIndex = 0
            ReadinessText.Text =
                "1. Database tables are managed through ERP UpdateDB. Verify the installed tables and backup/restore on a test database before operational use." & Environment.NewLine &
                    Environment.NewLine &
                "2. Select the extracted NBR SDK, including Data\Certificates. ERP can validate standard XML and sign and validate a simplified practice invoice with the SDK sample certificate." & Environment.NewLine &
                    Environment.NewLine &
                "3. On Sandbox onboarding, resume the existing device or generate a CSR for the required document types. Save the sandbox CCSID for authentication. To sign simplified invoices, connect the company compliance certificate issued for that device's CSR." & Environment.NewLine &
                    Environment.NewLine &
                "4. Pending NBR: approved signing curve, non-exportable key storage, XAdES policy and certificate trust material, and QR encoding/total mapping." & Environment.NewLine &
                    Environment.NewLine &
                "5. Simplified compliance tests use the company certificate and its protected device key. The SDK sample remains available for local practice. Company-device reporting and customer delivery are separate steps." & Environment.NewLine &
                    Environment.NewLine &
                "6. The ERP accounting save and e-invoice posting currently run separately. Verify the saved snapshot and do not use the existing bill print as proof of clearance."
        Catch ex As Exception
            ShowFailure(ex)
        End Try
        ' Runs outside the Try, so the button states are set even when loading the configuration
        ' failed.
        UpdateDeviceState()
    End Sub

#End Region

#Region "Company and device identity"

    ''' <summary>
    ''' Applies an operator selection to the company, branch and VAT identity fields.
    ''' </summary>
    Private Sub MasterCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MasterCombo.SelectedIndexChanged
        ' A programmatic rebind is ignored, and so is any selection while a session is open,
        ' because the identity then comes from the session file.
        If Not bindingMasters AndAlso deviceSession Is Nothing Then ApplyMasterSelection()
    End Sub

    ''' <summary>
    ''' Copies the selected ERP company/branch record into the setup identity fields.
    ''' </summary>
    Private Sub ApplyMasterSelection()
        ' TryCast yields Nothing when SelectedIndex is -1, which leaves the current field values
        ' untouched.
        Dim row As DataRowView = TryCast(MasterCombo.SelectedItem, DataRowView)
        If row Is Nothing Then Return
        ' ComID is formatted with the invariant culture so it matches the text that
        ' LoadMasterButton_Click compares against CompanyText.
        CompanyText.Text = Convert.ToString(row("ComID"), Globalization.CultureInfo.InvariantCulture)
        BranchText.Text = Convert.ToString(row("ComBranch")).Trim()
        VATText.Text = Convert.ToString(row("ComTaxNo")).Trim()
        OrganizationText.Text = Convert.ToString(row("ComName")).Trim()
        SubCRText.Text = Convert.ToString(row("CRIdentifier")).Trim()
        ' For example, Street "Main Rd " and City "" give "Main Rd" & " " & "", which is "Main Rd
        ' ", and the outer Trim reduces it to "Main Rd".
        LocationText.Text = (Convert.ToString(row("Street")).Trim() & " " & Convert.ToString(row("City")).Trim()).Trim()
        ' Credentials and the device list typed for the previous record are cleared, so they are
        ' not carried over to the new company or branch.
        TokenText.Clear()
        SecretText.Clear()
        DevicesGrid.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Keeps the CSR common name in step with the branch device name while no protected session is open.
    ''' </summary>
    Private Sub DeviceNameText_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DeviceNameText.TextChanged
        ' The Nothing check covers the event firing before CommonNameText exists. Once a session
        ' is open the common name comes from the session, so it is not overwritten.
        If deviceSession Is Nothing AndAlso Not CommonNameText Is Nothing Then CommonNameText.Text = DeviceNameText.Text.Trim()
    End Sub

    ''' <summary>
    ''' Confirms which bundled key profile the operator has acknowledged for sandbox onboarding.
    ''' </summary>
    Private Sub SandboxProfileCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles SandboxProfileCheck.CheckedChanged
        ' The checkbox gates GenerateCsrButton through UpdateDeviceState.
        UpdateDeviceState()
    End Sub

    ''' <summary>
    ''' Exports only the NBR CSR carried by the protected onboarding file.
    ''' </summary>
    Private Sub ExportPublicCsrButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExportPublicCsrButton.Click
        If busy OrElse deviceSession Is Nothing Then Return
        Using dialog As New SaveFileDialog() With {
            .Filter = "Public certificate request (*.csr)|*.csr",
            .InitialDirectory = NbrConfiguration.OnboardingFolder,
            .FileName = deviceSession.Data.SessionID.ToString("N") & ".csr",
            .Title = "Save the public CSR for NBR"}
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            Try
                ' The normalized CSR is treated as Base64; decoding it throws FormatException on
                ' bad input, which ShowFailure reports before any file is written.
                Dim csrBytes As Byte() =
                    Convert.FromBase64String(NbrCredentials.NormalizeCsr(deviceSession.Data.Csr))
                ' InsertLineBreaks wraps the re-encoded body every 76 characters between the PEM
                ' header and footer.
                Dim pem As String =
                    "-----BEGIN CERTIFICATE REQUEST-----" & Environment.NewLine &
                    Convert.ToBase64String(csrBytes, Base64FormattingOptions.InsertLineBreaks) & Environment.NewLine &
                    "-----END CERTIFICATE REQUEST-----" & Environment.NewLine
                ' ASCII is enough because the PEM text contains only Base64 characters, dashes and
                ' line breaks.
                IO.File.WriteAllText(dialog.FileName, pem, System.Text.Encoding.ASCII)
                StatusLabel.Text = "Public CSR exported for this device."
            Catch ex As Exception
                ShowFailure(ex)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Closes the row-oriented setup area and prepares a clean prompt for a second device.
    ''' </summary>
    Private Sub NewDeviceButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewDeviceButton.Click
        If busy Then Return
        If Not deviceSession Is Nothing Then
            ' Switching is refused while the session reports unsaved changes, which is the same
            ' condition Setup_Closing uses to keep the window open.
            If deviceSession.HasUnsavedChanges Then
                ShowFailure(New InvalidOperationException("Save the protected response before switching devices."))
                Return
            End If
            If MessageBox.Show(Me,
                    "Close this setup and start a different device? The protected file will be retained for Resume. Do not create another device to replace an unresolved request.",
                    "Different device", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) <> DialogResult.OK Then Return
            ' The session is disposed before its reference is dropped; per the prompt, its file
            ' stays on disk for Resume.
            deviceSession.Dispose()
            deviceSession = Nothing
        End If
        DeviceNameText.Clear()
        CommonNameText.Clear()
        OtpText.Clear()
        ' The fields are reset to defaults for the next device, with simplified invoices included
        ' again.
        IncludeSimplifiedCheck.Checked = True
        ' A fresh GUID gives each new device a different serial number.
        SerialText.Text = "1-DordaFen|2-ERP|3-" & Guid.NewGuid().ToString("N")
        UpdateDeviceState()
    End Sub

    ''' <summary>
    ''' Shows only the actions that are safe for the current onboarding state.
    ''' </summary>
    Private Sub UpdateDeviceState()
        ' The handler can fire from control events before the labels exist, and it returns without
        ' touching anything in that case.
        If OnboardingStateLabel Is Nothing Then Return
        ' An active session decides almost every state below: identity editing and CSR generation
        ' are locked while one is open.
        Dim active As Boolean = Not deviceSession Is Nothing
        MasterCombo.Enabled = Not active
        LoadMasterButton.Enabled = Not active
        DeviceNameText.ReadOnly = active
        CsrGroup.Enabled = Not active
        ' A CSR can be generated only with no open session and the sandbox profile acknowledged.
        GenerateCsrButton.Enabled = Not active AndAlso SandboxProfileCheck.Checked
        SandboxProfileCheck.Enabled = Not active
        ' Whether CCSID or PCSID may be requested is left to the session data's CanRequest for
        ' each operation.
        RequestCcsidButton.Enabled = active AndAlso deviceSession.Data.CanRequest("compliance")
        RequestPcsidButton.Enabled = active AndAlso deviceSession.Data.CanRequest("production")
        ' By De Morgan this is enabled when a session is open and either it has unsaved changes,
        ' or its state is CCSIDReceived, PCSIDReceived, ResponseReceived or Unknown.
        SaveIssuedButton.Enabled = active AndAlso (
            Not (Not deviceSession.HasUnsavedChanges AndAlso
                    deviceSession.Data.State <> "CCSIDReceived" AndAlso deviceSession.Data.State <> "PCSIDReceived" AndAlso
                    deviceSession.Data.State <> "ResponseReceived") OrElse
                deviceSession.Data.State = "Unknown")
        SaveDeviceButton.Enabled = Not active
        ExportPublicCsrButton.Enabled = active
        ' Connecting a signing certificate needs a compliance request ID and is kept off while
        ' CCSID credentials are received but not yet saved.
        ConnectSigningButton.Enabled = active AndAlso
            Not String.IsNullOrEmpty(deviceSession.Data.ComplianceRequestID) AndAlso
            deviceSession.Data.State <> "CCSIDReceived"
        ' Resume is allowed with no session, or with a session whose changes are all saved, so
        ' unsaved responses are never swapped out.
        ResumeDeviceButton.Enabled = Not active OrElse Not deviceSession.HasUnsavedChanges
        If Not active Then
            ' For example, "1-DordaFen|2-ERP|3-" plus a 32-hex-digit Guid gives 51 characters,
            ' within the 127-character limit.
            If SerialText.Text = "" Then SerialText.Text = "1-DordaFen|2-ERP|3-" & Guid.NewGuid().ToString("N")
            OnboardingStateLabel.Text = "1. Select the ERP record and name the device. 2. Generate the sandbox CSR. 3. Request CCSID and save the issued credentials."
            SessionPathText.Text = NbrConfiguration.OnboardingFolder
        Else
            Dim modeText As String
            Select Case deviceSession.Data.State
                ' Three states share one branch; the inner If sends Ready to the OTP prompt and
                ' both received states to the save prompt.
                Case "Ready", "CCSIDReceived", "PCSIDReceived"
                    modeText =
                        If(deviceSession.Data.State = "Ready",
                        "CSR ready. Enter the sandbox OTP, then request CCSID.",
                        "Sandbox authorization credentials received. Click Save issued credentials.")
                Case "CCSIDSaved"
                    modeText = "CCSID saved. For simplified compliance, click Connect compliance certificate and select this device's NBR-issued certificate."
                    If Not deviceSession.Data.SimplifiedRequested Then
                        modeText = modeText & " This CSR requested standard invoices only. If NBR needs a new CSR, use Start different device and include simplified invoices."
                    End If
                Case "PCSIDSaved"
                    modeText = "PCSID saved for sandbox clearance testing. This is not production activation."
                Case "CCSIDRejected", "PCSIDRejected"
                    ' Only the latest attempt is summarized. With three attempts, index 2 is used,
                    ' and its stored status and body are copied into a new NbrApiReply for
                    ' OnboardingFailureSummary.
                    modeText = "NBR rejected the request." & If(
                        deviceSession.Data.Attempts.Count > 0,
                        " " & NbrApi.OnboardingFailureSummary(New NbrApiReply() With {
                            .HttpStatus = deviceSession.Data.Attempts(deviceSession.Data.Attempts.Count - 1).HttpStatus,
                            .Body = deviceSession.Data.Attempts(deviceSession.Data.Attempts.Count - 1).Body}) & ".",
                        "") & Environment.NewLine & "Correct the cause before retrying. The protected response is retained."
                ' Every other state falls here, including Unknown, ResponseReceived and any state
                ' not listed above.
                Case Else
                    modeText =
                        "Outcome unresolved. Do not send another request. " &
                        "The protected setup/response must be reviewed and reconciled with NBR."
            End Select
            OnboardingStateLabel.Text = deviceSession.Data.State & ": " & modeText
            ' Unsaved changes replace the whole label text, because saving the response takes
            ' priority over any other step.
            If deviceSession.HasUnsavedChanges Then OnboardingStateLabel.Text = "Response not saved locally. Keep this window open and click Save issued credentials to retry storage."
            SessionPathText.Text = deviceSession.FilePath
        End If
    End Sub

    ''' <summary>
    ''' Selects the folder that contains the extracted NBR .NET SDK.
    ''' </summary>
    Private Sub BrowseSdkButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BrowseSdkButton.Click
        ' The dialog opens at the folder already typed, when there is one.
        Using dialog As New FolderBrowserDialog() With {.Description = "Select the NBR SDK folder containing Lib and Data", .SelectedPath = SdkFolderText.Text}
            If dialog.ShowDialog(Me) = DialogResult.OK Then SdkFolderText.Text = dialog.SelectedPath
        End Using
    End Sub

    ''' <summary>
    ''' Saves the SDK location for this Windows user.
    ''' </summary>
    Private Sub SaveSdkButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveSdkButton.Click
        Try
            ' The trimmed text is saved as typed; this handler does not check that the folder
            ' exists.
            Dim configuration As New NbrConfiguration() With {.SdkRoot = SdkFolderText.Text.Trim()}
            configuration.Save()
            StatusLabel.Text = "SDK folder saved for this Windows user."
        Catch ex As Exception
            ShowFailure(ex)
        End Try
    End Sub

#End Region

#Region "Shared interaction"

    ''' <summary>
    ''' Enters or leaves the busy state used by database, SDK, key and NBR operations.
    ''' </summary>
    Private Sub SetBusy(ByVal value As Boolean)
        busy = value
        ' Disabling the whole tab control blocks most input, while the busy flag also stops
        ' handlers reached in other ways.
        WorkTabs.Enabled = Not value
        Me.UseWaitCursor = value
        ' When work ends, the buttons are recalculated, because the operation may have created,
        ' replaced or changed the session.
        If Not value Then UpdateDeviceState()
    End Sub

    ''' <summary>
    ''' Shows a concise summary without exposing sensitive middleware detail.
    ''' </summary>
    Private Sub ShowFailure(ByVal ex As Exception)
        StatusLabel.Text = "The operation did not complete."
        ' Only the exception message is shown, with no stack trace or inner exception.
        MessageBox.Show(Me, ex.Message, "E-invoice setup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

#End Region

#Region "Company, branch and device management"

    ''' <summary>
    ''' Ensures a running NBR operation is not abandoned by an accidental close.
    ''' </summary>
    Private Sub Setup_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' While an operation runs, closing is cancelled silently; the user can close once it
        ' finishes.
        If busy Then
            e.Cancel = True
        ElseIf Not deviceSession Is Nothing AndAlso deviceSession.HasUnsavedChanges Then
            e.Cancel = True
            MessageBox.Show(Me,
                "The credential response is not safely stored yet. Keep this window open and retry Save issued credentials.",
                "Device recovery", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Clears the temporary private-key bytes when setup ends.
    ''' </summary>
    Private Sub Setup_Closed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The closed event follows only a closing that was not cancelled, so this disposes a
        ' session that has no unsaved changes or no pending work.
        If Not deviceSession Is Nothing Then deviceSession.Dispose()
    End Sub
    ''' <summary>
    ''' Generates the device key and CSRs in the background and protects all related material under this Windows user.
    ''' </summary>
    Private Async Sub GenerateCsrButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GenerateCsrButton.Click
        If busy OrElse store Is Nothing OrElse Not deviceSession Is Nothing Then Return
        ' Generate the local key and request files without sending anything to NBR.
        SetBusy(True)
        Try
            ' This is checked again even though the button is disabled without the
            ' acknowledgement.
            If Not SandboxProfileCheck.Checked Then
                Throw New InvalidOperationException(
                    "Confirm the sandbox SDK key profile before generating a test device.")
            End If
            ' Every field is read on the UI thread into a plain object, because the background
            ' lambdas below must not touch controls.
            Dim request As New NbrOnboardingData() With {
                .CompanyKey = CompanyText.Text.Trim(),
                .BranchKey = BranchText.Text.Trim(),
                .SupplierVAT = VATText.Text.Trim(),
                .DeviceName = DeviceNameText.Text.Trim(),
                .CommonName = CommonNameText.Text.Trim(),
                .SerialNumber = SerialText.Text.Trim(),
                .Organization = OrganizationText.Text.Trim(),
                .OrganizationUnit = OrganizationUnitText.Text.Trim(),
                .Location = LocationText.Text.Trim(),
                .SubCR = SubCRText.Text.Trim(),
                .SimplifiedRequested = IncludeSimplifiedCheck.Checked
            }
            ' Identity validation runs before any database work or key generation.
            request.ValidateIdentity()
            ' Both database checks run off the UI thread; if either throws, no key is generated
            ' and no session is created.
            Await Task.Run(Sub()
                               store.CheckDeviceIdentity(request.CompanyKey, request.BranchKey, request.SupplierVAT)
                               store.RequireNewDevice(request.CompanyKey, request.BranchKey, request.DeviceName)
                           End Sub)
            ' The saved configuration is used, so an SDK folder typed but not saved with
            ' SaveSdkButton is ignored.
            Dim configuration As NbrConfiguration = NbrConfiguration.Load()
            Dim session As NbrOnboardingSession = Await Task.Run(Function()
                                                                     Dim sdk As New NbrSdk(
                                                                         configuration.SdkRoot, IO.Path.Combine(NbrConfiguration.StorageFolder, "Temporary"))
                                                                     ' The returned array holds the CSR at index 0 and
                                                                     ' the private key at index 1.
                                                                     Dim key As String() = sdk.GenerateDeviceCsr(request)
                                                                     request.Csr = key(0)
                                                                     request.PrivateKey = key(1)
                                                                     Return NbrOnboardingSession.Create(
                                                                         NbrConfiguration.OnboardingFolder, request)
                                                                 End Function)
            ' The field is set on the UI thread after the await, and only if generation and
            ' session creation both succeeded.
            deviceSession = session
            StatusLabel.Text = "Sandbox CSR generated and protected locally. No NBR request has been sent."
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a device setup saved in the current Windows account's onboarding folder and resumes it.
    ''' </summary>
    Private Async Sub ResumeDeviceButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResumeDeviceButton.Click
        If busy OrElse store Is Nothing Then Return
        Try
            ' The folder is ensured before the dialog opens, so InitialDirectory points at a
            ' folder that exists.
            NbrConfiguration.EnsureOnboardingFolder(NbrConfiguration.OnboardingFolder)
        Catch ex As Exception
            ShowFailure(ex)
            Return
        End Try
        Using dialog As New OpenFileDialog() With {
            .Filter = "Protected NBR device setup (*.nbrdevice)|*.nbrdevice",
            .InitialDirectory = NbrConfiguration.OnboardingFolder,
            .Title = "Resume a device setup saved by this Windows user"
        }
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            ' Reopening the file already in use returns without doing anything, so the live
            ' session is not replaced by a second copy of itself.
            If Not deviceSession Is Nothing AndAlso
                    String.Equals(deviceSession.FilePath, dialog.FileName, StringComparison.OrdinalIgnoreCase) Then Return
            SetBusy(True)
            ' Holds the new session while the form does not yet own it, so the Finally block
            ' disposes it if any later step throws.
            Dim opened As NbrOnboardingSession = Nothing
            Try
                Dim fileName As String = dialog.FileName
                Dim candidate As NbrOnboardingSession = Await Task.Run(Function()
                                                                      Dim stored As NbrOnboardingSession =
                                                                          NbrOnboardingSession.Open(fileName)
                                                                      Dim resumed As NbrOnboardingSession = Nothing
                                                                      ' If the identity check or ResumeInAppFolder throws,
                                                                      ' resumed stays Nothing and the stored session is
                                                                      ' disposed. If Resume returns a different object,
                                                                      ' the original is disposed too.
                                                                      Try
                                                                          store.CheckDeviceIdentity(
                                                                              stored.Data.CompanyKey,
                                                                              stored.Data.BranchKey,
                                                                              stored.Data.SupplierVAT)
                                                                          resumed = stored.ResumeInAppFolder()
                                                                          Return resumed
                                                                      Finally
                                                                          If Not stored Is resumed Then stored.Dispose()
                                                                      End Try
                                                                  End Function)
                opened = candidate
                ' The saved response is processed before the swap; if this throws, the old session
                ' stays in place and the candidate is disposed in Finally.
                candidate.ProcessSavedResponse()
                ' The previous session is disposed only after the new one has been processed.
                If Not deviceSession Is Nothing Then deviceSession.Dispose()
                deviceSession = candidate
                ' Ownership now rests with deviceSession, so the Finally block must not dispose
                ' it.
                opened = Nothing
                Dim data As NbrOnboardingData = deviceSession.Data
                ' The combo is cleared under the binding flag, so clearing it does not copy any
                ' master row over the values restored from the file.
                bindingMasters = True
                MasterCombo.SelectedIndex = -1
                bindingMasters = False
                CompanyText.Text = data.CompanyKey
                BranchText.Text = data.BranchKey
                VATText.Text = data.SupplierVAT
                DeviceNameText.Text = data.DeviceName
                CommonNameText.Text = data.CommonName
                SerialText.Text = data.SerialNumber
                OrganizationText.Text = data.Organization
                OrganizationUnitText.Text = data.OrganizationUnit
                LocationText.Text = data.Location
                SubCRText.Text = data.SubCR
                IncludeSimplifiedCheck.Checked = data.SimplifiedRequested
                TokenText.Clear()
                SecretText.Clear()
                DevicesGrid.DataSource = Nothing
                ' Setting the check fires CheckedChanged, which runs UpdateDeviceState. A resumed
                ' session implies the profile was already acknowledged.
                SandboxProfileCheck.Checked = True
                StatusLabel.Text = "Protected device setup resumed. No NBR request has been sent."
            Catch ex As Exception
                ShowFailure(ex)
            Finally
                If Not opened Is Nothing Then opened.Dispose()
                SetBusy(False)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Loads the ERP companies and branches and reselects the current company and branch.
    ''' </summary>
    Private Async Sub LoadMasterButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadMasterButton.Click
        ' Master records reload only with a store, no running operation and no open session.
        If Not (store IsNot Nothing AndAlso Not busy AndAlso deviceSession Is Nothing) Then Return
        ' The current identity is captured so the matching row can be selected again after the
        ' rebind.
        Dim selectedCompany As String = CompanyText.Text
        Dim selectedBranch As String = BranchText.Text
        SetBusy(True)
        Try
            Dim masters As DataTable = Await Task.Run(Function() store.CompanyBranches())
            masters.Columns.Add("Choice", GetType(String))
            For Each row As DataRow In masters.Rows
                ' For example, ComName "North", ComBranch "01" and ComID 5 give the display text
                ' "North | 01 | ID 5".
                row("Choice") = Convert.ToString(row("ComName")) & " | " &
                Convert.ToString(row("ComBranch")) & " | ID " &
                Convert.ToString(row("ComID"))
            Next
            ' Assigning DataSource and SelectedIndex raises SelectedIndexChanged, which the flag
            ' mutes until the final selection is made.
            bindingMasters = True
            MasterCombo.DisplayMember = "Choice"
            MasterCombo.ValueMember = "ComID"
            MasterCombo.DataSource = masters
            MasterCombo.SelectedIndex = -1
            ' The loop does not stop at a match, so when rows repeat a company and branch pair,
            ' the last one is selected.
            For index As Integer = 0 To masters.Rows.Count - 1
                If Convert.ToString(masters.Rows(index)("ComID"), Globalization.CultureInfo.InvariantCulture) = selectedCompany AndAlso
                        Convert.ToString(masters.Rows(index)("ComBranch")).Trim() = selectedBranch Then
                    MasterCombo.SelectedIndex = index
                End If
            Next
            bindingMasters = False
            ' A single explicit apply follows the rebind; with no match the index stays -1 and the
            ' fields keep their values.
            ApplyMasterSelection()
            StatusLabel.Text = "Select the ERP company/branch for this device."
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            ' The flag is reset again here, so an exception cannot leave combo events muted.
            bindingMasters = False
            SetBusy(False)
        End Try
    End Sub

    ''' <summary>
    ''' Encrypts imported compliance or production credentials locally. No NBR request is sent.
    ''' </summary>
    Private Async Sub SaveDeviceButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveDeviceButton.Click
        If store Is Nothing OrElse busy Then Return
        Dim company As String = CompanyText.Text.Trim()
        Dim branch As String = BranchText.Text.Trim()
        Dim deviceName As String = DeviceNameText.Text.Trim()
        Dim vat As String = VATText.Text.Trim()
        Dim kind As String = KindCombo.Text
        Dim token As String = TokenText.Text.Trim()
        ' The secret is not trimmed, so any leading or trailing spaces in it are kept exactly.
        Dim secret As String = SecretText.Text
        SetBusy(True)
        Try
            ' The inputs are cleared only after a successful save, so after a failure the operator
            ' can retry without retyping them.
            Await Task.Run(Sub() store.SaveDevice(company, branch, deviceName, vat, kind, token, secret))
            TokenText.Clear()
            SecretText.Clear()
            ' The grid is reloaded for the same company and branch, which shows the device just
            ' saved.
            DevicesGrid.DataSource = Await Task.Run(Function() store.Devices(company, branch))
            StatusLabel.Text = "Sandbox credentials encrypted and saved. No NBR request was sent."
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            token = Nothing
            secret = Nothing
            SetBusy(False)
        End Try
    End Sub
    ''' <summary>
    ''' Loads only VAT devices registered for the selected company and branch.
    ''' </summary>
    Private Async Sub LoadDevicesButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadDevicesButton.Click
        If store Is Nothing OrElse busy Then Return
        Dim company As String = CompanyText.Text.Trim()
        Dim branch As String = BranchText.Text.Trim()
        SetBusy(True)
        Try
            DevicesGrid.DataSource = Await Task.Run(Function() store.Devices(company, branch))
            StatusLabel.Text = "Saved devices loaded for this company and branch."
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub
#End Region

#Region "Onboarding"

    ''' <summary>
    ''' Requests the sandbox CCSID for the current protected device CSR.
    ''' </summary>
    Private Async Sub RequestCcsidButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RequestCcsidButton.Click
        Await RequestDeviceCredentials("compliance")
    End Sub

    ''' <summary>
    ''' Stores newly issued onboarding credentials in the dedicated device table.
    ''' </summary>
    Private Async Sub SaveIssuedButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveIssuedButton.Click
        If busy OrElse deviceSession Is Nothing OrElse store Is Nothing Then Return
        SetBusy(True)
        Try
            ' Any pending response is written to the session file first, then processed to update
            ' the state.
            deviceSession.Save()
            deviceSession.ProcessSavedResponse()
            Dim data As NbrOnboardingData = deviceSession.Data
            ' The session is checked against the identity currently shown, before anything is
            ' written to the database.
            data.RequireContext(CompanyText.Text.Trim(), BranchText.Text.Trim(), VATText.Text.Trim(), DeviceNameText.Text.Trim())
            ' CCSIDReceived or CCSIDSaved map to CCSID, and the PCSID states map to PCSID. A saved
            ' state maps as well, so "CCSIDSaved" stores again and stays "CCSIDSaved".
            Dim stagedKind As String =
                If(data.State = "CCSIDReceived" OrElse data.State = "CCSIDSaved", "CCSID",
                If(data.State = "PCSIDReceived" OrElse data.State = "PCSIDSaved", "PCSID", ""))
            If stagedKind = "" Then Throw New InvalidOperationException(
                    "No verified issued credentials are ready. An uncertain response must be resolved before sending another request.")
            Await Task.Run(Sub() store.SaveOnboardedDevice(data, stagedKind))
            ' The state moves to Saved only after the database write succeeds, and the session
            ' file is then saved again with that state.
            data.State = stagedKind & "Saved"
            deviceSession.Save()
            StatusLabel.Text = stagedKind & " saved in ERP for this company/branch/device."
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the compliance CSR to receive PCSID credentials.
    ''' </summary>
    Private Async Sub RequestPcsidButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RequestPcsidButton.Click
        Await RequestDeviceCredentials("production")
    End Sub

    ''' <summary>
    ''' Sends the current device CSR to request CCSID or PCSID credentials.
    ''' </summary>
    Private Async Function RequestDeviceCredentials(ByVal operation As String) As Task
        If busy OrElse deviceSession Is Nothing OrElse store Is Nothing Then Return
        Dim data As NbrOnboardingData = deviceSession.Data
        ' A request the session does not allow returns silently, which backs up the button
        ' enabling.
        If Not data.CanRequest(operation) Then Return
        Dim otp As String = OtpText.Text.Trim()
        ' \A and \z require exactly six ASCII digits with nothing else: "123456" passes, while
        ' "12345" and full-width digits fail. Production requests need no OTP.
        If operation = "compliance" AndAlso Not Regex.IsMatch(otp, "\A[0-9]{6}\z") Then
            ShowFailure(New InvalidOperationException("Enter the sandbox OTP from the supplied Swagger. It must contain six digits."))
            Return
        End If
        Dim prompt As String =
            "Request " & If(operation = "compliance", "CCSID test credentials", "PCSID sandbox credentials") &
            " from NBR SANDBOX?" & Environment.NewLine &
            "Company: " & data.CompanyKey & " | Branch: " & data.BranchKey & Environment.NewLine &
            "VAT: " & data.SupplierVAT & " | Device: " & data.DeviceName & Environment.NewLine &
            "Only the CSR/public identity is sent for onboarding; the private key stays protected locally."
        If MessageBox.Show(Me, prompt, "Confirm sandbox device request",
                MessageBoxButtons.OKCancel, MessageBoxIcon.Question) <> DialogResult.OK Then Return
        SetBusy(True)
        Try
            ' The context is checked again after confirmation, inside the Try, so a mismatch is
            ' reported as a failure.
            data.RequireContext(CompanyText.Text.Trim(), BranchText.Text.Trim(),
                VATText.Text.Trim(), DeviceNameText.Text.Trim())
            Await Task.Run(Sub() store.CheckDeviceIdentity(data.CompanyKey, data.BranchKey, data.SupplierVAT))
            If operation = "production" Then
                ' PCSID needs saved CCSID credentials and a recorded compliance success for the
                ' CCSID device.
                NbrCredentials.CheckSandboxAuthorization(data.CCSIDToken, data.CCSIDSecret)
                If Not Await Task.Run(Function() store.HasComplianceSuccess(data.CCSIDDeviceID)) Then
                    Throw New InvalidOperationException(
                        "Save CCSID credentials and complete invoice compliance testing first. NBR will decide whether all required cases have passed.")
                End If
            End If
            ' The session is told a request is starting before anything is sent.
            deviceSession.BeginRequest(operation)
            Dim reply As NbrApiReply
            Try
                ' Compliance sends the CSR and the OTP with an empty token and secret; production
                ' sends the compliance request ID with the CCSID token and secret and an empty
                ' OTP.
                reply = Await NbrApi.OnboardAsync(
                    operation,
                    If(operation = "compliance", data.Csr, data.ComplianceRequestID),
                    If(operation = "compliance", "", data.CCSIDToken),
                    If(operation = "compliance", "", data.CCSIDSecret),
                    If(operation = "compliance", otp, ""),
                    Threading.CancellationToken.None)
            Catch
                ' Any failure of the call becomes status 0 with an empty body, so Receive always
                ' records an outcome instead of the exception skipping it.
                reply = New NbrApiReply() With {.HttpStatus = 0, .Body = ""}
            End Try
            deviceSession.Receive(reply)
            ' The OTP is cleared once the response has been handled, so it is not reused for a
            ' later request.
            OtpText.Clear()
            StatusLabel.Text = "Credential response handled. Review the device status below; no invoice was submitted."
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Function

#End Region

End Class
End Namespace
