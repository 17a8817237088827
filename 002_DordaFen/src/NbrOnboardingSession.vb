' Keeps one device-onboarding record as a DPAPI-encrypted JSON file named after its session ID,
' and holds an exclusive handle on a companion .lock file for as long as the session object lives.
' Create and Open validate the record and take that lock, and ResumeInAppFolder copies a file
' opened elsewhere into the app's onboarding folder. A credential request runs BeginRequest, then
' Receive, which saves the raw reply before ProcessSavedResponse turns it into stored credentials
' or a rejected or Unknown state. Each of these steps calls Save after changing state.
Imports System.Security.Cryptography
Imports System.Web.Script.Serialization

Namespace Global.DordaFen
Friend NotInheritable Class NbrOnboardingSession
    Implements IDisposable
    ''' <summary>
    ''' Extra entropy for both Protect and Unprotect; the bytes must match, so changing them makes
    ''' existing setup files unreadable.
    ''' </summary>
    Private Shared ReadOnly Entropy() As Byte = Text.Encoding.UTF8.GetBytes("DordaFen.NBR.Onboarding.Sandbox.V1")
    Friend ReadOnly Data As NbrOnboardingData
    Friend ReadOnly FilePath As String
    ''' <summary>
    ''' Set True at the start of Save and cleared only once the file is in place, so a failed save
    ''' leaves it True.
    ''' </summary>
    Friend Property HasUnsavedChanges As Boolean

    Private Shared Function Serializer() As JavaScriptSerializer
        Return New JavaScriptSerializer With {.MaxJsonLength = 64000000}
    End Function
    Private Sub New(path As String, data As NbrOnboardingData, handle As IO.FileStream)
        FilePath = path : Me.Data = data : lease = handle
    End Sub

    Friend Shared Function Create(folder As String, data As NbrOnboardingData) As NbrOnboardingSession
        data.ValidateIdentity()
        NbrCredentials.CheckGeneratedPair(data.Csr, data.PrivateKey)
        NbrConfiguration.EnsureOnboardingFolder(folder)
        ' The .lock file is opened with FileShare.None and kept until Dispose, so a second session
        ' on the same device file fails when it tries to open it.
        Dim path = IO.Path.Combine(folder, data.SessionID.ToString("N") & ".nbrdevice"),
            handle = New IO.FileStream(path & ".lock", IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.None),
            session = New NbrOnboardingSession(path, data, handle)
        Try
            ' Checked only after the lock is held, so two Create calls for one session ID cannot
            ' both pass; any failure releases the lock.
            If IO.File.Exists(path) Then Throw New IO.IOException("This device setup file already exists.")
            session.Save() : Return session
        Catch
            session.Dispose() : Throw
        End Try
    End Function
    Friend Shared Function Open(path As String) As NbrOnboardingSession
        path = IO.Path.GetFullPath(path)
        If Not IO.File.Exists(path) OrElse New IO.FileInfo(path).Length > 64000000 Then Throw New IO.InvalidDataException("Missing or oversized protected setup file.")
        Dim handle = New IO.FileStream(path & ".lock", IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.None)
        ' If ReadSaved throws, the lock handle is closed before rethrowing.
        Try : Return New NbrOnboardingSession(path, ReadSaved(path), handle)
        Catch : handle.Dispose() : Throw : End Try
    End Function
    Friend Function ResumeInAppFolder() As NbrOnboardingSession
        Dim folder = NbrConfiguration.OnboardingFolder, stablePath = IO.Path.Combine(folder, Data.SessionID.ToString("N") & ".nbrdevice")
        If String.Equals(FilePath, stablePath, StringComparison.OrdinalIgnoreCase) Then Return Me
        If HasUnsavedChanges Then Throw New InvalidOperationException("Save the protected device setup before importing it.")
        NbrConfiguration.EnsureOnboardingFolder(folder)
        Dim handle = New IO.FileStream(stablePath & ".lock", IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.None)
        Try
            Using source = IO.File.OpenRead(FilePath)
                ' An existing stable copy is accepted only if it is byte-identical (same length
                ' and SHA-256 hash); otherwise the user must resume that file instead of
                ' overwriting it.
                If IO.File.Exists(stablePath) Then
                    Using existing = IO.File.OpenRead(stablePath), hash = SHA256.Create()
                        If existing.Length <> source.Length OrElse Not hash.ComputeHash(existing).SequenceEqual(hash.ComputeHash(source)) Then Throw New IO.IOException("Another saved version of this device already exists. Use Resume saved device to open " & stablePath)
                    End Using
                Else
                    ' Copy to a unique temp name, flush, then move, so the stable path never holds
                    ' a partial file; the Finally deletes the temp if the move did not happen.
                    Dim temp = stablePath & "." & Guid.NewGuid().ToString("N") & ".tmp"
                    Try
                        Using destination = New IO.FileStream(temp, IO.FileMode.CreateNew, IO.FileAccess.Write, IO.FileShare.None)
                            source.CopyTo(destination) : destination.Flush(True)
                        End Using
                        IO.File.Move(temp, stablePath)
                    Finally
                        If IO.File.Exists(temp) Then IO.File.Delete(temp)
                    End Try
                End If
            End Using
            ' The new session owns the new lock; this instance keeps its own lease, which the
            ' caller still has to dispose.
            Return New NbrOnboardingSession(stablePath, Data, handle)
        Catch : handle.Dispose() : Throw : End Try
    End Function
    Friend Shared Function ReadSaved(path As String) As NbrOnboardingData
        If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("The protected device setup file is unavailable. Resume its current location in Setup and reconnect the certificate.")

        Dim data As NbrOnboardingData
        Using source = New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read Or IO.FileShare.Delete),
            reader = New IO.BinaryReader(source)
            If source.Length > 64000000 OrElse source.Length = 0 Then Throw New IO.InvalidDataException("Missing or oversized protected device setup.")
            ' CurrentUser scope means only the same Windows user can decrypt this file.
            Dim plain = ProtectedData.Unprotect(reader.ReadBytes(CInt(source.Length)), Entropy, DataProtectionScope.CurrentUser)
            Try
                data = Serializer().Deserialize(Of NbrOnboardingData)(Text.Encoding.UTF8.GetString(plain))
            Finally
                Array.Clear(plain, 0, plain.Length)
            End Try
        End Using

        data.ValidateIdentity()
        ' A renamed or swapped file is rejected when the ID inside differs from the file name.
        If IO.Path.GetFileNameWithoutExtension(path) <> data.SessionID.ToString("N") Then
            Throw New IO.InvalidDataException("Device setup file identity differs from its file name.")
        End If

        NbrCredentials.CheckGeneratedPair(data.Csr, data.PrivateKey)
        Return data
    End Function
    Friend Sub Save()
        HasUnsavedChanges = True
        Dim plain = Text.Encoding.UTF8.GetBytes(Serializer().Serialize(Data)),
            temp = FilePath & "." & Guid.NewGuid().ToString("N") & ".tmp"
        Try
            IO.File.WriteAllBytes(temp, ProtectedData.Protect(plain, Entropy, DataProtectionScope.CurrentUser))
            If IO.File.Exists(FilePath) Then
                ' A later save swaps the file in place with no backup; the first save moves the
                ' temp instead.
                IO.File.Replace(temp, FilePath, Nothing)
            Else
                IO.File.Move(temp, FilePath)
            End If
            HasUnsavedChanges = False
        Finally
            Array.Clear(plain, 0, plain.Length) : If IO.File.Exists(temp) Then IO.File.Delete(temp)
        End Try
    End Sub
    Friend Sub BeginRequest(operation As String)
        ' CanRequest blocks a new request while an earlier attempt or its result is unresolved.
        If Not Data.CanRequest(operation) Then Throw New InvalidOperationException("This device already has a credential request or an unresolved outcome. Resume/review the saved response; do not send again.")
        Dim previous = Data.State,
            attempt = New NbrOnboardingAttempt With {.Operation = operation, .StartedUtc = DateTime.UtcNow}
        Data.State = If(operation = "compliance", "CCSIDRequesting", "PCSIDRequesting")
        Data.Attempts.Add(attempt)
        Try
            Save()
        Catch
            ' Roll back state and the attempt, then try once to save that rollback; a second
            ' failure is swallowed and the original exception is rethrown.
            Data.State = previous
            Data.Attempts.Remove(attempt)
            HasUnsavedChanges = True
            Try : Save() : Catch : End Try
            Throw
        End Try
    End Sub
    Friend Sub Receive(reply As NbrApiReply)
        ' Only the newest attempt can take a reply, and only while its Outcome is Sending.
        If Data.Attempts.Count = 0 OrElse Data.Attempts(Data.Attempts.Count - 1).Outcome <> "Sending" Then Throw New InvalidOperationException("No pending credential request.")
        With Data.Attempts(Data.Attempts.Count - 1)
            .HttpStatus = reply.HttpStatus : .Body = If(reply.Body, "") : .Outcome = "ResponseReceived"
        End With
        ' The raw reply is saved before it is parsed, so a parse failure can be retried later
        ' through ProcessSavedResponse.
        Data.State = "ResponseReceived" : Save() : ProcessSavedResponse()
    End Sub
    Friend Sub ProcessSavedResponse()
        ' Only ResponseReceived or Unknown are processed, so a retry after a final state does
        ' nothing.
        If Data.State <> "ResponseReceived" AndAlso Data.State <> "Unknown" Then Return
        With Data.Attempts(Data.Attempts.Count - 1)
            ' True for 400, 401 or 403: 401 gives Not(True And False) = True; 200 gives Not(True
            ' And True) = False and goes on to parsing.
            If Not (.HttpStatus <> 400 AndAlso .HttpStatus <> 401) OrElse .HttpStatus = 403 Then
                Data.State = If(.Operation = "compliance", "CCSIDRejected", "PCSIDRejected")
                .Outcome = "Rejected" : Save() : Return
            End If
            Try
                Dim issued = NbrApi.IssuedSandboxCredentials(New NbrApiReply With {.HttpStatus = .HttpStatus, .Body = .Body})
                If .Operation = "compliance" Then
                    Data.CCSIDToken = issued("Token") : Data.CCSIDSecret = issued("Secret") : Data.ComplianceRequestID = issued("RequestID") : Data.State = "CCSIDReceived"
                Else
                    Data.PCSIDToken = issued("Token") : Data.PCSIDSecret = issued("Secret") : Data.ProductionRequestID = issued("RequestID") : Data.State = "PCSIDReceived"
                End If
                .Outcome = "Issued"
            Catch
                ' A parse failure marks the attempt Unknown rather than rejected, so this method
                ' can be run again.
                Data.State = "Unknown" : .Outcome = "Unknown"
            End Try
            Save()
        End With
    End Sub
    Private ReadOnly lease As IO.FileStream
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes the lock handle; the .lock file stays on disk.
        lease.Dispose()
    End Sub
End Class
End Namespace
