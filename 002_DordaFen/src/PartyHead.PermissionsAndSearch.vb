' Loads the ledger parties for the Customers or Suppliers category, checks the current user's
' permissions, and filters, selects and guards rows on the form. ReadCategory opens one
' connection, reads the user's permission rows, stops unless view access is granted, then fills a
' ledger table with rows of the matching ledger type. The search box and mode combo rebuild a
' BindingSource filter string from the category, field and escaped text. The form's isBusy,
' hasLoaded and permissions state is shared by Ready, SetBusy and the selection helpers, which
' gate every button action.
Imports System.Data.SqlClient
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class PartyHead
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Trims and compares case-insensitively, then returns the canonical spelling; any other value,
    ''' blank included, throws, and Nothing fails on Trim.
    ''' </summary>
    Private Shared Function NormalizeCategory(value As String) As String
        If value.Trim().Equals("Customers", StringComparison.OrdinalIgnoreCase) Then Return "Customers"
        If value.Trim().Equals("Suppliers", StringComparison.OrdinalIgnoreCase) Then Return "Suppliers"
        Throw New InvalidOperationException("Open this list from Customers or Suppliers.")
    End Function

    Private Shared Function LedgerType(category As String) As String
        ' Maps the plural category to the singular value stored in LedLedgerType, e.g. " suppliers
        ' " gives "Supplier".
        Return If(NormalizeCategory(category) = "Suppliers", "Supplier", "Customer")
    End Function

    ''' <summary>
    ''' The permission check runs before the list query on the same connection, so a user without
    ''' view access gets no rows and the UnauthorizedAccessException reaches the caller.
    ''' </summary>
    Private Shared Function ReadCategory(connectionText As String, userName As String, category As String) As CategoryResult
        Using connection As New SqlConnection(connectionText)
            connection.Open()
            ' No transaction is open here, so none is passed.
            Dim access = ReadPermissions(connection, Nothing, userName, category)
            RequirePermission(access.CanView)

            Using command = BuildListCommand(category)
                ' BuildListCommand returns an unconnected command, so the connection must be set
                ' before Fill.
                command.Connection = connection
                Using adapter As New SqlDataAdapter(command)
                    Dim parties As New DordaFenDBDataSet.LedgerHeadTblDataTable()
                    adapter.Fill(parties)
                    Return New CategoryResult With {
                        .Parties = parties,
                        .Access = access
                    }
                End Using
            End Using
        End Using
    End Function

    Private Shared Function BuildListCommand(category As String) As SqlCommand
        ' Ordering by LedID after LedName keeps parties with the same name in a stable order.
        Dim command As New SqlCommand("SELECT * FROM dbo.LedgerHeadTbl WHERE LedLedgerType = @Type ORDER BY LedName, LedID") With {
            .CommandTimeout = DatabaseTimeout
        }
        command.Parameters.Add("@Type", SqlDbType.VarChar, 50).Value = LedgerType(category)
        Return command
    End Function

    Private Shared Function ReadPermissions(connection As SqlConnection, transaction As SqlTransaction, userName As String, category As String) As PartyPermissions
        ' The transaction parameter lets callers run this inside an open transaction, since
        ' SqlClient rejects commands on a connection with a pending transaction unless it is
        ' attached.
        Using command As New SqlCommand("SELECT PView, PNew, PEdit, PDelete FROM dbo.UsrPrmiss WHERE PerUserName = @User AND PVoucher = @Category", connection, transaction)
            command.CommandTimeout = DatabaseTimeout
            command.Parameters.Add("@User", SqlDbType.VarChar, 100).Value = userName
            command.Parameters.Add("@Category", SqlDbType.VarChar, 100).Value = category
            Using reader = command.ExecuteReader()
                Dim rows As New DataTable()
                ' Loading every row first closes the reader before the rows are evaluated.
                rows.Load(reader)
                Return PermissionsFromRows(rows)
            End Using
        End Using
    End Function

    Private Shared Function PermissionsFromRows(table As DataTable) As PartyPermissions
        Dim permissions As New PartyPermissions()
        ' With no matching row, a fresh PartyPermissions is returned unchanged.
        If table.Rows.Count = 0 Then Return permissions

        ' If several rows match, a right is granted only when every row says Allow; rows Allow and
        ' Deny for PView give CanView False.
        permissions.CanView = table.Rows.Cast(Of DataRow)().All(Function(row) IsAllowed(row("PView")))
        permissions.CanNew = table.Rows.Cast(Of DataRow)().All(Function(row) IsAllowed(row("PNew")))
        permissions.CanEdit = table.Rows.Cast(Of DataRow)().All(Function(row) IsAllowed(row("PEdit")))
        permissions.CanDelete = table.Rows.Cast(Of DataRow)().All(Function(row) IsAllowed(row("PDelete")))
        Return permissions
    End Function

    Private Shared Function IsAllowed(value As Object) As Boolean
        ' DBNull becomes an empty string and is refused; " allow " counts as allowed.
        Return Convert.ToString(value, CultureInfo.InvariantCulture).Trim().Equals("Allow", StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Sub RequirePermission(allowed As Boolean)
        If Not allowed Then Throw New UnauthorizedAccessException("User permission denied or not configured.")
    End Sub

    Private Function Ready(Optional allowed As Boolean = True) As Boolean
        ' Busy, unloaded or disposed states return False silently; only a permission failure shows
        ' a message.
        If isBusy OrElse Not hasLoaded OrElse Me.IsDisposed Then Return False
        If Not permissions.CanView OrElse Not allowed Then
            MessageBox.Show(Me, "User permission denied.", "Parties", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        Return True
    End Function

    Private Sub SetBusy(busy As Boolean)
        isBusy = busy
        Me.UseWaitCursor = busy
        If busy Then
            ' Snapshotting again while already busy would record the disabled states as originals
            ' and leave controls disabled on restore.
            If busyControls.Count > 0 Then Return
            For Each control As Control In {NewBtn, EditBtn, DeleteBtn, ShiftBtn, OkBtn, TDatails, StandardStatBttn, Button2, Button7, SettingsBtn, LedgerHeadTblDataGridView, SearchText2, ItemSearchModeComboBox}
                busyControls(control) = control.Enabled
                control.Enabled = False
            Next
        Else
            ' Restores each control to the Enabled value it had before the busy period.
            For Each pair In busyControls
                pair.Key.Enabled = pair.Value
            Next
            busyControls.Clear()
            ' A pending balance keeps Button2 disabled after the restore.
            If balancePending Then Button2.Enabled = False
        End If
    End Sub

    Private Shared Sub ConfigureReadOnlyBindings(parent As Control)
        ' Never stops edits in bound controls from writing back to the data source; the recursion
        ' reaches controls inside nested containers.
        For Each binding As Binding In parent.DataBindings
            binding.DataSourceUpdateMode = DataSourceUpdateMode.Never
        Next

        For Each child As Control In parent.Controls
            ConfigureReadOnlyBindings(child)
        Next
    End Sub

    Private Shared Function SearchField(mode As String) As String
        Select Case mode
            Case "Search By ID" : Return "LedgID"
            Case "Search By Mob" : Return "LedMobNo"
            Case "Search By Address" : Return "LedAddress"
            ' Any other mode text, empty included, searches by name.
            Case Else : Return "LedName"
        End Select
    End Function

    ''' <summary>
    ''' Escapes text for a DataView LIKE expression: a quote is doubled to stay inside the literal,
    ''' and brackets, % and * are bracketed to match literally, e.g. "50%" gives "50[%]".
    ''' </summary>
    Private Shared Function EscapeFilterText(value As String) As String
        Dim escaped As New System.Text.StringBuilder()
        For Each character In value
            Select Case character
                Case "'"c
                    escaped.Append("''")
                Case "["c
                    escaped.Append("[[]")
                Case "]"c
                    escaped.Append("[]]")
                Case "%"c
                    escaped.Append("[%]")
                Case "*"c
                    escaped.Append("[*]")
                Case Else
                    escaped.Append(character)
            End Select
        Next
        Return escaped.ToString()
    End Function

    Private Shared Function BuildSearchFilter(category As String, mode As String, search As String) As String
        Dim filter = "LedLedgerType = '" & LedgerType(category) & "'"
        ' Empty search keeps only the type test; Customers, "Search By Mob" and "98" give
        ' "LedLedgerType = 'Customer' AND [LedMobNo] LIKE '%98%'".
        If search.Length > 0 Then filter &= " AND [" & SearchField(mode) & "] LIKE '%" & EscapeFilterText(search) & "%'"
        Return filter
    End Function

    Private Sub ApplySearchFilter()
        If Not hasLoaded Then
            ' A filter that no row can satisfy hides every row until loading completes.
            LedgerHeadTblBindingSource.Filter = "1 = 0"
        Else
            LedgerHeadTblBindingSource.Filter = BuildSearchFilter(partyCategory, ItemSearchModeComboBox.Text, SearchText2.Text)
        End If
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ApplySearchFilter()
    End Sub

    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        ApplySearchFilter()
        ' The search box is disabled while busy, so focus is moved only when idle.
        If Not isBusy Then SearchText2.Focus()
    End Sub

    Private Shared Function PartyRow(item As Object) As DataRow
        Dim view = TryCast(item, DataRowView)
        ' Non-row items, the pending new row, deleted or detached rows and rows without an ID all
        ' yield Nothing.
        If view Is Nothing OrElse view.IsNew OrElse view.Row.RowState = DataRowState.Deleted OrElse view.Row.RowState = DataRowState.Detached OrElse view.Row.IsNull("LedID") Then Return Nothing
        Return view.Row
    End Function

    Private Function SelectedParty(Optional notify As Boolean = True) As DataRow
        Dim row = PartyRow(LedgerHeadTblBindingSource.Current)
        ' The ledger type must match the current category, so a row of the other kind is never
        ' acted on; notify False lets callers probe silently.
        If row IsNot Nothing AndAlso hasLoaded AndAlso TextValue(row, "LedLedgerType").Equals(LedgerType(partyCategory), StringComparison.OrdinalIgnoreCase) Then Return row
        If notify Then MessageBox.Show(Me, "Select a party first.", "Parties", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return Nothing
    End Function

    Private Shared Function TextValue(row As DataRow, column As String) As String
        ' DBNull converts to an empty string.
        Return Convert.ToString(row(column), CultureInfo.CurrentCulture)
    End Function

    Private Shared Function DecimalValue(row As DataRow, column As String) As Decimal
        ' A null cell reads as 0 instead of failing the conversion.
        Return If(row.IsNull(column), 0D, Convert.ToDecimal(row(column), CultureInfo.CurrentCulture))
    End Function

    Private Shared Function IsDefaultParty(name As String) As Boolean
        Return DefaultParties.Contains(name.Trim())
    End Function

    Private Function EditableParty() As DataRow
        Dim row = SelectedParty(True)
        If row Is Nothing Then Return Nothing
        ' Default parties can be viewed and selected but not edited or deleted.
        If IsDefaultParty(TextValue(row, "LedName")) Then
            MessageBox.Show(Me, "Default parties cannot be edited or deleted.", "Parties", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return Nothing
        End If
        Return row
    End Function

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        ' Needs both view and new rights, since Ready also checks CanView.
        If Not Ready(permissions.CanNew) Then Return
        Try
            ' An already open New Party form is brought forward instead of opening a second.
            Dim existing = VisibleForm(Of NewPartyHead)()
            If existing IsNot Nothing Then
                existing.Activate()
                Return
            End If

            ' Hands the category to the main frame's VCTemp text before the new-party form is
            ' shown.
            MdiMainFrm.VCTemp.Text = partyCategory
            ' Shown as an MDI child for the "DordaFen ERP" or empty interface text; otherwise
            ' MdiParent is cleared first because an MDI child cannot be shown modally.
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" OrElse MdiMainFrm.Uinterface.Text.Length = 0 Then
                NewPartyHead.MdiParent = MdiMainFrm
                NewPartyHead.Show()
            Else
                NewPartyHead.MdiParent = Nothing
                NewPartyHead.ShowDialog(Me)
            End If
        Catch ex As Exception
            ' Any failure while opening is reported through ShowFailure instead of escaping the
            ' click handler.
            ShowFailure("Unable to open New Party.", ex)
        End Try
    End Sub

End Class
End Namespace
