' Saves a new party record on a background thread and reloads the ledger-head choices for a chosen
' ledger type, keeping the form responsive during both. The two paths share the isLoading and
' isSaving flags, so neither starts while the other is running, and each wraps its work in
' SetBusy. A save captures the form into a request, inserts it off the UI thread, then fills the
' form with the returned party, publishes it, and either closes or resets for the next entry.
Imports System.Data.SqlClient
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class NewPartyHead
    Inherits System.Windows.Forms.Form

    Private Async Function SavePartyAsync(closeAfterSave As Boolean) As Task
        If isLoading OrElse isSaving Then
            Return
        End If

        Dim createRequest as SavePartyRequest
        Try
            ' CaptureRequest reports input problems as InvalidOperationException, so the save
            ' stops before any flag or busy state is changed.
            createRequest = CaptureRequest()
        Catch ex as InvalidOperationException
            MessageBox.Show(Me, ex.Message, "New Party", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End Try

        isSaving = True
        SetBusy(True)

        Dim result As SaveResult = Nothing
        Try
            ' The user group is read here on the UI thread because the Task.Run worker must not
            ' touch controls.
            Dim currentUserGroup as String = MdiMainFrm.UsergroupLBL.Text
            result = Await Task.Run(Function()
                                        Return InsertParty(connectionString, currentUserGroup, createRequest)
                                    End Function)
        Catch ex As Exception
            MessageBox.Show(Me, "The save could not be completed or confirmed. Check the party list before retrying." _
                            & Environment.NewLine & ex.Message, "New Party", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            isSaving = False
            ' The form may have closed during the await, so SetBusy is skipped once it is
            ' disposed.
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False)
        End Try

        ' result stays Nothing when the insert threw, so only the error message shown above
        ' appears.
        If result Is Nothing OrElse Me.IsDisposed Then Return
        ' A non-empty message means the party was reported as a duplicate, so the form keeps its
        ' entries for editing.
        If result.ValidationMessage.Length > 0 Then
            MessageBox.Show(Me, result.ValidationMessage, "Duplicate Party", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ApplySerialSettings(result.Series)
        LedIdTxt.Text = Convert.ToString(result.Party("LedgID"), CultureInfo.CurrentCulture)
        DisplayNameTxt.Text = Convert.ToString(result.Party("LedDisplayName"), CultureInfo.CurrentCulture)
        AddressTxt.Text = Convert.ToString(result.Party("LedAddress"), CultureInfo.CurrentCulture)

        ' By now the row has been inserted, so a failure here does not suggest retrying, which
        ' could save a second copy.
        Try
            PublishSavedParty(result.Party, closeAfterSave)
        Catch saveEx As Exception
            MessageBox.Show(Me, "The party was saved. Reopen it from the party list if the calling screen did not refresh." _
                            & Environment.NewLine & saveEx.Message, "New Party", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        If closeAfterSave Then
            Close()
        Else
            ResetForNextParty()
        End If
    End Function

    Private Async Sub FillByLedLedgerTypeToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        If isLoading OrElse isSaving Then
            Return
        End If
        Dim ledgerType as String = Me.LedLedgerTypeToolStripTextBox.Text
        ' A longer value would not fit the VarChar(50) parameter, so the click is ignored.
        If ledgerType.Length > 50 Then
            Return
        End If

        ' isLoading also blocks SavePartyAsync until the reload finishes.
        isLoading = True
        SetBusy(True)
        Try
            Dim choices As DataTable = Await Task.Run(Function()
                                                          Using connection As New SqlConnection(connectionString)
                                                              connection.Open()
                                                              Return ReadChoices(connection, "SELECT LedID, LedName, LedgID, LedDisplayName, LedMobNo FROM dbo.LedgerHeadTbl WHERE LedLedgerType = @Type ORDER BY LedName", _
                                                                  New SqlParameter() {New SqlParameter("@Type", SqlDbType.VarChar, 50) With {.Value = ledgerType}})
                                                          End Using
                                                      End Function)
            If Not IsDisposed AndAlso Not Disposing Then
                ' The same table backs both binding sources, so both lists show identical choices.
                BindChoices(LedgerHeadTblBindingSource, choices)
                BindChoices(LedgerHeadTblBindingSource1, choices)
            End If
        Catch ex As Exception
            If Not IsDisposed Then MessageBox.Show(Me, ex.Message, "New Party", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            isLoading = False
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False)
        End Try
    End Sub

End Class
End Namespace
