' Runs the party list's slow work (loading a category, deleting a party, reading a balance,
' checking statement access) on background tasks so the form stays responsive. Each handler first
' checks Ready, reads the UI values it needs into locals, and then awaits Task.Run. After the
' await it checks IsDisposed and Disposing before it touches any control. Load sets the adapter
' connection and the display format before the first category load, and closes the form if that
' load fails. The handlers share state through fields such as partyCategory, permissions, isBusy
' and balanceVersion.
Imports System.Data.OleDb
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class PartyHead
    Inherits System.Windows.Forms.Form

    Private Async Sub PartyHead_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both timers are stopped before setup, so neither can tick while the form is still being
        ' configured.
        Timer1.Stop()
        permissiontimer.Stop()
        Try
            connectionString = Form1.DTConText.Text
            LedgerHeadTblTableAdapter.Connection.ConnectionString = connectionString
            displayFormat = MdiMainFrm.ComDesimalPlsTextBox.Text
            ConfigureReadOnlyBindings(Me)
            RestoreSearchMode()
            ' LoadCategoryAsync also returns False when another operation is busy, so any False
            ' here closes the form, unless the form is already being disposed.
            If Await LoadCategoryAsync(NormalizeCategory(MdiMainFrm.VCTemp.Text)) = False _
                AndAlso Not IsDisposed AndAlso Not Disposing Then Close()
        Catch ex As Exception
            ShowFailure("Unable to open the party list.", ex)
            Close()
        End Try
    End Sub

    Private Async Function LoadCategoryAsync(category As String) As Task(Of Boolean)
        ' A call made while another operation runs is refused at once rather than queued.
        If isBusy Then Return False
        SetBusy(True)
        Try
            Dim businessName = MdiMainFrm.UsergroupLBL.Text
            ' The label is read on the UI thread into a local, so the background task uses only
            ' plain strings.
            Dim result = Await Task.Run(Function() ReadCategory(connectionString, businessName, category))
            ' The form may have closed during the await, and returning here keeps the code away
            ' from disposed controls.
            If IsDisposed OrElse Disposing Then Return False

            DordaFenDBDataSet.LedgerHeadTbl.Clear()
            ' Clear followed by Merge replaces the table's contents. Columns not in the typed
            ' table are ignored, and AcceptChanges marks the merged rows unchanged so they are not
            ' taken as pending inserts.
            DordaFenDBDataSet.LedgerHeadTbl.Merge(result.Parties, False, MissingSchemaAction.Ignore)
            DordaFenDBDataSet.LedgerHeadTbl.AcceptChanges()
            partyCategory = category
            permissions = result.Access
            MoveLbl.Text = category
            ViewPermissoin.Text = "Allow"
            DeleteTxt.Text = If(permissions.CanDelete, "Allow", "Block")
            hasLoaded = True
            ApplySearchFilter()
            RefreshSelectedDisplay()
            Return True
        Catch ex As Exception
            ShowFailure("Unable to load " & category & ".", ex)
            Return False
        Finally
            ' The guard is needed because the form can be disposed while the load is awaited.
            If Not IsDisposed AndAlso Not Disposing Then
                SetBusy(False)
                SearchText2.Focus()
            End If
        End Try
    End Function

    Private Async Sub ShiftBtn_Click(sender As Object, e As EventArgs) Handles ShiftBtn.Click
        If Not Ready(True) Then Exit Sub
        ' The category toggles: "Suppliers" becomes "Customers", and any other value, "Customers"
        ' included, becomes "Suppliers".
        Await LoadCategoryAsync(If(partyCategory = "Suppliers", "Customers", "Suppliers"))
    End Sub

    Private Async Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        ' Ready receives the delete permission here, where the other handlers pass True.
        If Not Ready(permissions.CanDelete) Then Exit Sub
        Dim party = EditableParty()
        If party Is Nothing Then Exit Sub
        If VisibleForm(Of MainTransaction2)() IsNot Nothing Then
            MessageBox.Show(Me, "Please close the transaction voucher before deleting.", "Parties", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim partyId = Convert.ToInt32(party("LedID"), CultureInfo.InvariantCulture)
        Dim partyName = TextValue(party, "LedName")
        ' The category is captured before the confirmation dialog, so the delete uses the category
        ' the party was chosen from.
        Dim category = partyCategory
        If MessageBox.Show(Me, "Do you want to delete this party?" & Environment.NewLine & partyName, "Delete Party", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        isDeleting = True
        SetBusy(True)
        Try
            Dim businessName = MdiMainFrm.UsergroupLBL.Text
            Dim outcome = Await Task.Run(Function() DeleteParty(connectionString, businessName, category, partyId, partyName))
            If Not outcome.Deleted Then
                MessageBox.Show(Me, outcome.Reason, "Cannot Delete Party", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' Rows.Find needs LedID as the table's primary key. The row is removed locally rather
            ' than the list being reloaded.
            Dim row = DordaFenDBDataSet.LedgerHeadTbl.Rows.Find(partyId)
            If row IsNot Nothing Then DordaFenDBDataSet.LedgerHeadTbl.Rows.Remove(row)
            RefreshSelectedDisplay()
        Catch ex As Exception
            ShowFailure("Deletion could not be completed or confirmed. Reopen the list before retrying.", ex)
        Finally
            ' isDeleting is cleared even when the form has been disposed, but SetBusy is skipped
            ' in that case.
            isDeleting = False
            If Not IsDisposed Then SetBusy(False)
        End Try
    End Sub

    Private Async Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not Ready(True) OrElse balancePending Then Exit Sub
        Dim party = SelectedParty(True)
        If party Is Nothing Then Exit Sub
        Dim partyName = TextValue(party, "LedName")
        Dim branch = MdiMainFrm.branchlbl.Text
        ' balanceVersion is snapshotted here. If it changes during the read, for example from 3 to
        ' 4, or if the branch label changes, the result is discarded.
        Dim expectedVersion = balanceVersion
        balancePending = True
        Button2.Enabled = False
        Try
            Dim calculatedBalance = Await Task.Run(Function() ReadBalance(connectionString, partyName, branch))
            If IsDisposed OrElse Disposing Then Exit Sub
            If expectedVersion = balanceVersion AndAlso branch = MdiMainFrm.branchlbl.Text Then
                balanceValue = calculatedBalance
                Balance.Text = FormatAmount(calculatedBalance, displayFormat)
            End If
        Catch ex As Exception
            ShowFailure("Unable to read the party balance.", ex)
        Finally
            balancePending = False
            If Not IsDisposed AndAlso Not Disposing Then
                ' Button2 stays disabled while another busy operation is still running.
                If busyControls.ContainsKey(Button2) Then busyControls(Button2) = True
                Button2.Enabled = Not isBusy
            End If
        End Try
    End Sub

    Private Async Sub StandardStatBttn_Click(sender As Object, e As EventArgs) Handles StandardStatBttn.Click
        If Not Ready(True) Then Exit Sub
        Dim party = SelectedParty(True)
        If party Is Nothing Then Exit Sub
        Dim partyName = TextValue(party, "LedName")
        SetBusy(True)
        Try
            Dim businessName = MdiMainFrm.UsergroupLBL.Text
            Dim statementAllowed = Await Task.Run(Function() EnsureFeaturePermission("Statement Of Accounts", 2, businessName))
            If IsDisposed OrElse Disposing Then Exit Sub
            RequirePermission(statementAllowed)
            ' On the "POS" package the whole party form closes after the notice, not just this
            ' action.
            If MdiMainFrm.PackageLBL.Text = "POS" Then
                MessageBox.Show(Me, "For accessing this feature, required to upgrade your package.", "Parties", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Close()
                Exit Sub
            End If
            StatementOfAccSelectorFRm.MdiParent = MdiMainFrm
            StatementOfAccSelectorFRm.Show()
            StatementOfAccSelectorFRm.LrdSrchTxt.Text = partyName
        Catch ex As Exception
            ShowFailure("Unable to open the statement.", ex)
        Finally
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False)
        End Try
    End Sub

End Class
End Namespace
