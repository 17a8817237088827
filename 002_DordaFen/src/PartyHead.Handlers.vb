' Handles the party list window's actions. Editing, details, attachments, import and numbering
' settings each open a separate window. OK pushes the selected party into whichever calling
' screens are visible. Deletion runs permission, locked pre-checks and a generated batch in one
' database transaction, and commits only when one row is removed. The balance, discount and
' credit-limit labels are redrawn from the binding source's current row, and a change of selected
' ID and name resets the cached balance. The search mode is kept in a text file beside the
' application and saved on close or on an OK with no caller.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text

Namespace Global.DordaFen
Partial Public Class PartyHead
    Inherits Form

    ''' <summary>
    ''' DeleteParty refuses to continue unless both CanView and CanDelete are set for the user and
    ''' category.
    ''' </summary>
    Private Class PartyPermissions

        Public CanView As Boolean

        Public CanNew As Boolean

        Public CanEdit As Boolean

        Public CanDelete As Boolean

    End Class

    Private Class CategoryResult

        Public Parties As DataTable

        Public Access As PartyPermissions

    End Class

    ''' <summary>
    ''' Reason is empty only when Deleted is True; every refusal carries a message meant for the
    ''' user.
    ''' </summary>
    Private Class DeleteOutcome

        Public Deleted As Boolean

        Public Reason As String = String.Empty

    End Class

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        ' Both the edit permission and a non-Nothing editable party are required before any window
        ' is touched.
        If Not Ready(permissions.CanEdit) OrElse EditableParty() Is Nothing Then Return
        Try
            Dim existing = VisibleForm(Of EditPartyHead)()
            ' A window that is already visible is brought forward instead of opening a second one,
            ' so its caption keeps whatever it was given first.
            If existing IsNot Nothing Then existing.Activate() : Return
            ' Only the exact category text "Suppliers" gives the supplier caption; any other
            ' value, including empty, shows Edit Customer.
            EditPartyHead.MoveLbl.Text = If(partyCategory = "Suppliers", "Edit Supplier", "Edit Customer")
            EditPartyHead.MdiParent = MdiMainFrm : EditPartyHead.Show()
        Catch ex As Exception : ShowFailure("Unable to open Edit Party.", ex) : End Try
    End Sub

    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' The navigator's save button opens the edit window rather than saving, so it goes through
        ' the same permission and selection checks.
        EditBtn_Click(sender, e)
    End Sub

''' <summary>
''' Runs the permission read, the locked pre-check and the delete batch on one connection and
''' transaction. Every refusal rolls back and returns a reason, a confirmed delete commits, and
''' unexpected errors roll back and rethrow.
''' </summary>
Private Shared Function DeleteParty(connectionText As String, userName As String, category As String, id As Integer, expectedName As String) As DeleteOutcome
    Using connection As New SqlConnection(connectionText)
        connection.Open()
        Using transaction = connection.BeginTransaction()
            Try
                Dim permission = ReadPermissions(connection, transaction, userName, category)
                If Not permission.CanView OrElse Not permission.CanDelete Then
                    transaction.Rollback() : Return New DeleteOutcome With {.Reason = "User permission denied or not configured."}
                End If
                Dim preCheckFailure = String.Empty
                ' UPDLOCK with HOLDLOCK keeps the row, or the empty key range if it is gone,
                ' locked until the transaction ends, so the name and type checked here cannot
                ' change before the delete batch runs.
                Using command As New SqlCommand("SELECT LedName, LedLedgerType FROM dbo.LedgerHeadTbl WITH (UPDLOCK, HOLDLOCK) WHERE LedID = @Id", connection, transaction)
                    command.CommandTimeout = DatabaseTimeout
                    command.Parameters.Add("@Id", SqlDbType.Int).Value = id
                    ' The reader must be closed before another command runs on this connection, so
                    ' a failure is only recorded here and acted on after the Using block.
                    Using reader = command.ExecuteReader()
                        If Not reader.Read() Then
                            preCheckFailure = "This party no longer exists. Reopen the list to refresh it."
                        Else
                            Dim existingName = Convert.ToString(reader("LedName"), Globalization.CultureInfo.InvariantCulture)
                            Dim existingType = Convert.ToString(reader("LedLedgerType"), Globalization.CultureInfo.InvariantCulture)
                            ' Name is compared case-sensitively with what the list showed and type
                            ' case-insensitively with the category's ledger type; a party renamed
                            ' from "Acme" to "ACME" elsewhere is refused here.
                            If Not existingName.Equals(expectedName, StringComparison.Ordinal) OrElse Not existingType.Equals(LedgerType(category), StringComparison.OrdinalIgnoreCase) Then
                                preCheckFailure = "This party changed. Reload the list before deleting."
                            ElseIf IsDefaultParty(existingName) Then
                                preCheckFailure = "Default parties cannot be deleted."
                            End If
                        End If
                    End Using
                End Using
                If preCheckFailure.Length > 0 Then
                    transaction.Rollback() : Return New DeleteOutcome With {.Reason = preCheckFailure}
                End If
                Dim outcome As DeleteOutcome
                Using command = BuildDeleteCommand(id, expectedName, category)
                    ' BuildDeleteCommand returns a command with no connection, so it is bound to
                    ' this connection and transaction before running.
                    command.Connection = connection : command.Transaction = transaction
                    Using reader = command.ExecuteReader()
                        ' The batch always finishes with a SELECT, so a missing row is treated as
                        ' an error and the catch below rolls back.
                        If Not reader.Read() Then Throw New InvalidOperationException("The deletion result could not be confirmed.")
                        outcome = ReadDeleteOutcome(Convert.ToInt32(reader("DeletedRows"), Globalization.CultureInfo.InvariantCulture), Convert.ToString(reader("BlockingReference"), Globalization.CultureInfo.InvariantCulture))
                    End Using
                End Using
                If Not outcome.Deleted Then
                    transaction.Rollback() : Return outcome
                End If
                transaction.Commit() : Return outcome
            Catch
                ' A failing rollback is swallowed so that the original exception is the one
                ' rethrown.
                Try : transaction.Rollback() : Catch : End Try : Throw
            End Try
        End Using
    End Using
End Function

''' <summary>
''' One deleted row with no blocking text means success. Zero rows with text names the first
''' blocking table's label, for example "used in budgets". Zero rows without text means the final
''' DELETE matched nothing. Any other combination throws, so DeleteParty rolls back.
''' </summary>
Private Shared Function ReadDeleteOutcome(deletedRows As Integer, blockingReference As String) As DeleteOutcome
    If deletedRows = 1 AndAlso String.IsNullOrEmpty(blockingReference) Then Return New DeleteOutcome With {.Deleted = True}
    If deletedRows = 0 Then
        Dim message = If(String.IsNullOrEmpty(blockingReference), "The selected party was not deleted. Reopen the list before retrying.", "This party cannot be deleted because it is used in " & blockingReference & ".")
        Return New DeleteOutcome With {.Reason = message}
    End If
    Throw New InvalidOperationException("An unexpected deletion result was returned. The transaction will be rolled back.")
End Function

    Private Shared Function BuildDeleteCommand(id As Integer, name As String, category As String) As SqlCommand
        ' Each entry is table|column|label; the column is matched against the party name, not the
        ' ID, and the label is what the user sees when that table blocks deletion.
        Dim checks = {"TransactionsTBL|MParty|transactions", "TransactionsTBL|MRebateSupplier|supplier rebates", "TransactionSingleTBL|MSParyt|transaction items", "TransactionSingleTBL|MSMOPCashAccount|cash payment entries", "TransactionSingleTBL|MSMOPBankAccount|bank payment entries", "TransactionSingleTBL|MSMOPCreditAccount|credit payment entries", "LedgerMainTBL|LedLedgerName|ledger entries", "LedgerMainTBL|Ledger2|related ledger entries", "LedgerVoucherTBL|LedSinDebitLedger|debit vouchers", "LedgerVoucherTBL|LedSinCreditLedger|credit vouchers", "YearEndBalanceTBL|Ledger|year-end balances", "BudgetAssign|BudgetAssiLedger|budgets", "ProjectHead|ProjectCustomer|projects", "ItemHeadTbl|ItemSupplier|supplier assignments on items"}
        ' XACT_ABORT makes a runtime error abort the batch and its transaction; NOCOUNT suppresses
        ' row-count messages so the caller reads only the SELECT result.
        Dim script As New StringBuilder("SET XACT_ABORT ON; SET NOCOUNT ON;" & Environment.NewLine)
        For Each check In checks
            Dim parts = check.Split("|"c)
            ' Checks run in list order and the first table holding the name returns 0 with its
            ' label, ending the batch through RETURN. The locks keep new references from appearing
            ' before commit, and single quotes in labels are doubled for the N'' literal.
            script.AppendLine("IF EXISTS (SELECT 1 FROM dbo.[" & parts(0) & "] WITH (UPDLOCK, HOLDLOCK) WHERE [" & parts(1) & "] = @Name) BEGIN SELECT 0 AS DeletedRows, N'" & parts(2).Replace("'", "''") & "' AS BlockingReference; RETURN; END;")
        Next
        ' The DELETE must match ID, name and type together. @@ROWCOUNT is read in the very next
        ' statement, before anything can reset it, and the empty BlockingReference lets
        ' ReadDeleteOutcome treat the result as a success.
        script.AppendLine("DELETE FROM dbo.LedgerHeadTbl WHERE LedID = @Id AND LedName = @Name AND LedLedgerType = @Type; SELECT @@ROWCOUNT AS DeletedRows, CAST(N'' AS nvarchar(100)) AS BlockingReference;")
        Dim command As New SqlCommand(script.ToString()) With {.CommandTimeout = DatabaseTimeout}
        command.Parameters.Add("@Id", SqlDbType.Int).Value = id
        command.Parameters.Add("@Name", SqlDbType.VarChar, 250).Value = name
        command.Parameters.Add("@Type", SqlDbType.VarChar, 50).Value = LedgerType(category)
        Return command
    End Function

    Private Shared Function BuildBalanceCommand(name As String, branch As String) As SqlCommand
        ' Sums debits and credits of the party's entries in one branch using decimal(38,4);
        ' COALESCE turns an empty match into 0, so the query returns one row even for a party with
        ' no entries.
        Dim command As New SqlCommand("SELECT COALESCE(SUM(CONVERT(decimal(38,4), LedDr)), 0) AS Debit, COALESCE(SUM(CONVERT(decimal(38,4), LedCr)), 0) AS Credit FROM dbo.LedgerMainTBL WHERE LedBranch = @Branch AND LedLedgerName = @Name") With {.CommandTimeout = DatabaseTimeout}
        command.Parameters.Add("@Branch", SqlDbType.VarChar, 50).Value = branch
        command.Parameters.Add("@Name", SqlDbType.VarChar, 250).Value = name
        Return command
    End Function

    ''' <summary>
    ''' Returns debit minus credit: debits of 1500 and credits of 400 give 1100, credits above
    ''' debits give a negative balance, and no row gives 0.
    ''' </summary>
    Private Shared Function ReadBalance(connectionText As String, name As String, branch As String) As Decimal
        Using connection As New SqlConnection(connectionText)
            Using command = BuildBalanceCommand(name, branch)
                command.Connection = connection : connection.Open()
                Using reader = command.ExecuteReader(CommandBehavior.SingleRow)
                    If Not reader.Read() Then Return 0
                    Return Convert.ToDecimal(reader("Debit"), Globalization.CultureInfo.InvariantCulture) - Convert.ToDecimal(reader("Credit"), Globalization.CultureInfo.InvariantCulture)
                End Using
            End Using
        End Using
    End Function

    Private Sub CurrentPartyChanged(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingSource.CurrentChanged
        RefreshSelectedDisplay()
    End Sub

    Private Sub PartyListChanged(sender As Object, e As ListChangedEventArgs) Handles LedgerHeadTblBindingSource.ListChanged
        ' Only item edits and full resets redraw here; a change of the current row is handled
        ' through CurrentChanged.
        If e.ListChangedType = ListChangedType.ItemChanged OrElse e.ListChangedType = ListChangedType.Reset Then RefreshSelectedDisplay()
    End Sub

    ''' <summary>
    ''' Builds an "ID|Name" identity for the current row. When it differs from the stored one, the
    ''' cached balance is reset to 0 and balanceVersion is incremented, so a new selection never
    ''' shows the previous party's balance.
    ''' </summary>
    Private Sub RefreshSelectedDisplay()
        ' Binding events can fire while loading or after disposal; this guard keeps them away from
        ' the labels at those times.
        If Not hasLoaded OrElse Me.IsDisposed Then Return
        Dim row As DataRow = SelectedParty(False)
        Dim identity As String = If(row Is Nothing, String.Empty, TextValue(row, "LedID") & "|" & TextValue(row, "LedName"))
        If selectedIdentity <> identity Then
            selectedIdentity = identity
            balanceVersion += 1
            balanceValue = 0
        End If
        ' The balance is reformatted on every call, so a change to displayFormat is picked up even
        ' when the selection stays the same.
        Balance.Text = FormatAmount(balanceValue, displayFormat)
        If row Is Nothing Then Return
        ' Null columns show a blank label rather than a formatted zero.
        LedDefaultDiscPerLabel1.Text = If(row.IsNull("LedDefaultDiscPer"), String.Empty, FormatAmount(DecimalValue(row, "LedDefaultDiscPer"), displayFormat))
        LedCreditLimitAmtLabel1.Text = If(row.IsNull("LedCreditLimitAmt"), String.Empty, FormatAmount(DecimalValue(row, "LedCreditLimitAmt"), displayFormat))
    End Sub

    ''' <summary>
    ''' A blank format falls back to "0.###", and so does one that raises FormatException. Group
    ''' separators of the current culture are then removed: with "#,##0.00" under en-US, 1234.5
    ''' becomes "1,234.50" and then "1234.50".
    ''' </summary>
    Private Shared Function FormatAmount(value As Decimal, format As String) As String
        Dim formatted As String
        Try
            formatted = value.ToString(If(String.IsNullOrWhiteSpace(format), "0.###", format), Globalization.CultureInfo.CurrentCulture)
        Catch exception As FormatException
            formatted = value.ToString("0.###", Globalization.CultureInfo.CurrentCulture)
        End Try
        Dim separator = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator
        ' String.Replace throws on an empty search string, so a culture without a group separator
        ' returns the text unchanged.
        Return If(separator.Length = 0, formatted, formatted.Replace(separator, String.Empty))
    End Function

    Private Sub DecimalPlaceBtn_Click(sender As Object, e As EventArgs) Handles DecimalPlaceBtn.Click
        RefreshSelectedDisplay()
    End Sub

    Private Sub TDatails_Click(sender As Object, e As EventArgs) Handles TDatails.Click
        If Not Ready(True) Then Return
        Dim row = SelectedParty(True)
        If row Is Nothing Then Return
        Try
            ' The tracking window is shown first, then its mobile check is cleared, the party name
            ' filled in and its Timer1 started.
            LedgerVCTrackingFrm.MdiParent = MdiMainFrm : LedgerVCTrackingFrm.Show() : LedgerVCTrackingFrm.MobChk.Checked = False : LedgerVCTrackingFrm.LedgerName.Text = TextValue(row, "LedName") : LedgerVCTrackingFrm.Timer1.Enabled = True
        Catch ex As Exception : ShowFailure("Unable to open party details.", ex) : End Try
    End Sub

    ''' <summary>
    ''' Gives the first open form of that type that is visible, or Nothing; hidden instances are
    ''' ignored.
    ''' </summary>
    Private Shared Function VisibleForm(Of TForm As Form)() As TForm
        Return Application.OpenForms.OfType(Of TForm)().FirstOrDefault(Function(form) form.Visible)
    End Function

    ''' <summary>
    ''' Offers the selected row to each visible caller in turn: transaction, receipt (not under the
    ''' POS package), SMS settings and project. The window closes if at least one caller took it;
    ''' otherwise it only saves the search mode and stays open.
    ''' </summary>
    Private Sub OkBtn_Click(sender As Object, e As EventArgs) Handles OkBtn.Click
        If Not Ready(True) Then Return
        Dim row = SelectedParty(True)
        If row Is Nothing Then Return
        Try
            Dim selectedElsewhere = False

            Dim transactionForm = VisibleForm(Of MainTransaction2)()
            If transactionForm IsNot Nothing Then
                ' The row is copied into a one-row table with the same schema and merged into the
                ' transaction form's own dataset. With preserveChanges False the incoming values
                ' overwrite that form's copy, and MissingSchemaAction.Ignore drops columns its
                ' table lacks.
                Dim singleTable = row.Table.Clone()
                singleTable.ImportRow(row)
                transactionForm.DordaFenDBDataSet.LedgerHeadTbl.Merge(singleTable, False, MissingSchemaAction.Ignore)
                ' Rows.Find needs a primary key on that table; AcceptChanges marks the merged row
                ' as unchanged there.
                Dim threadSafeRow = transactionForm.DordaFenDBDataSet.LedgerHeadTbl.Rows.Find(row("LedID"))
                If threadSafeRow IsNot Nothing Then threadSafeRow.AcceptChanges()
                ' Limits the transaction form's party list to the ledger type of this window's
                ' category.
                transactionForm.LedgerHeadTblBindingSource.Filter = "LedLedgerType = '" & LedgerType(partyCategory) & "'"
                ApplyPartyToTransaction(transactionForm, row, MdiMainFrm.ComStateLabel2.Text)
                transactionForm.ReferMain.Focus()
                selectedElsewhere = True
            End If

            Dim receiptForm = VisibleForm(Of RecPayFrm)()
            If MdiMainFrm.PackageLBL.Text <> "POS" AndAlso receiptForm IsNot Nothing Then
                receiptForm.PartyMain.Text = TextValue(row, "LedName")
                receiptForm.TaxNoTXT.Text = TextValue(row, "LedTaxReg")
                selectedElsewhere = True
            End If

            Dim smsForm = VisibleForm(Of SMSSettingFrm)()
            If smsForm IsNot Nothing Then
                smsForm.PartyName.Text = TextValue(row, "LedName")
                smsForm.MobnoTxt.Text = TextValue(row, "LedMobNo")
                selectedElsewhere = True
            End If

            Dim projectForm = VisibleForm(Of NewProject)()
            If projectForm IsNot Nothing Then
                projectForm.CustomerNameTxt.Text = TextValue(row, "LedName")
                projectForm.CustomerContactTxt.Text = TextValue(row, "LedMobNo")
                projectForm.CustomerAddress.Text = TextValue(row, "LedAddress")
                projectForm.ProjectLocationTxt.Focus()
                selectedElsewhere = True
            End If

            ' Close only when some caller received the party, so the window can still be used on
            ' its own for browsing.
            If selectedElsewhere Then
                Close()
            Else
                SaveSearchMode()
            End If
        Catch exception As Exception
            ShowFailure("Unable to select this party in the calling screen.", exception)
        End Try
    End Sub

    ''' <summary>
    ''' A credit limit or credit-day value of 0 means no limit and is shown as "Open" with
    ''' permission "ALLOW"; otherwise the stored figure and its permission text are copied.
    ''' </summary>
    Private Shared Sub ApplyPartyToTransaction(form As MainTransaction2, row As DataRow, companyState As String)
        form.PartyMain.Text = TextValue(row, "LedName")
        form.TaxNoTXT.Text = TextValue(row, "LedTaxReg")
        form.PartyMOB.Text = TextValue(row, "LedMobNo")
        form.PartyAddressTxt.Text = TextValue(row, "LedAddress")
        form.PricelistCombo.Text = TextValue(row, "LedDefaultPricelist")
        form.MSModeOfPaymentComboBox.Text = TextValue(row, "LedDefaultMOP")
        form.DiscPers.Text = TextValue(row, "LedDefaultDiscPer")
        form.AreaTxt.Text = TextValue(row, "LedArea")
        form.ComboBox1.Text = TextValue(row, "DefTAXCatShortNo")
        form.PartyStateTXT.Text = TextValue(row, "LedState")
        form.PartyStateCodeTXT.Text = TextValue(row, "LedStateID")
        form.PartyType.Text = TextValue(row, "LedLedgerType")
        form.CRTxt.Text = TextValue(row, "CRIdentifier")
        form.StreetTXT.Text = TextValue(row, "Street")
        form.BlockTXT.Text = TextValue(row, "Block")
        form.BldgTXT.Text = TextValue(row, "Building")
        form.FlatTXT.Text = TextValue(row, "RoomUnit")
        form.CityTXT.Text = TextValue(row, "City")
        form.CountryCodeTXT.Text = TextValue(row, "CountryCode")
        Dim creditLimit = DecimalValue(row, "LedCreditLimitAmt")
        Dim creditDays = DecimalValue(row, "LedCreditDaysLimit")
        form.CreditLimitLBL.Text = If(creditLimit = 0, "Open", creditLimit.ToString(Globalization.CultureInfo.CurrentCulture))
        form.LimitPermissonLBL.Text = If(creditLimit = 0, "ALLOW", TextValue(row, "LedCreditLimitAmtPermission"))
        form.CreditDaysTxt.Text = If(creditDays = 0, "Open", creditDays.ToString(Globalization.CultureInfo.CurrentCulture))
        form.CreditDaysIFExceed.Text = If(creditDays = 0, "ALLOW", TextValue(row, "LedCreditDaysPermission"))
        ' Same state as the company gives intrastate; a tax number whose Val is above 0 counts as
        ' B to B. An interstate B to C result is then switched to intrastate, so only B to B
        ' parties from another state stay interstate. Val reads leading digits, so "29ABC" gives
        ' 29 (B to B), while a number starting with letters gives 0 (B to C).
        form.GSTTType.Text = If(companyState = form.PartyStateTXT.Text, "INTRASTATE - SAME STATE", "INTERSTATE - OTHER STATE")
        form.GSTBusType.Text = If(Val(form.TaxNoTXT.Text) > 0, "B to B", "B to C")
        If form.GSTTType.Text = "INTERSTATE - OTHER STATE" AndAlso form.GSTBusType.Text = "B to C" Then form.GSTTType.Text = "INTRASTATE - SAME STATE"
        ' The salesman is only filled while the field still holds the text "Employee", so one
        ' picked earlier is kept.
        If form.EmployeeTxt.Text = "Employee" Then form.EmployeeTxt.Text = TextValue(row, "LedDefaultSalesMan")
        form.TaxModeCmb.Text = TextValue(row, "LedDefTaxCalculation")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If Not Ready(True) Then Return
        Dim row = SelectedParty(True)
        If row Is Nothing Then Return
        ' Without a document directory the user is told and nothing opens.
        If MdiMainFrm.PathTxt.Text.Length = 0 Then MessageBox.Show(Me, "Please assign the document directory in Application Settings.", "Parties", MessageBoxButtons.OK, MessageBoxIcon.Information) : Return
        Try
            ' The attachment window receives the party name as its document number and a cleared
            ' document name.
            AttachDocFrm.MdiParent = MdiMainFrm : AttachDocFrm.HeadTxt.Text = "Ledgers" : AttachDocFrm.DocNameTxt.Text = String.Empty : AttachDocFrm.DocNoTxt.Text = TextValue(row, "LedName") : AttachDocFrm.Show()
        Catch ex As Exception : ShowFailure("Unable to open attachments.", ex) : End Try
    End Sub

    Private Sub ExcelImportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelImportToolStripMenuItem.Click
        ' Import follows the same rule as creating a party: it needs CanNew.
        If Not Ready(permissions.CanNew) Then Return
        Try
            PartyExcelImport.MdiParent = MdiMainFrm : PartyExcelImport.Show() : PartyExcelImport.ComboBox1.Text = partyCategory
        Catch ex As Exception : ShowFailure("Unable to open party import.", ex) : End Try
    End Sub

    Private Sub LedgerIDAutoGenerationSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LedgerIDAutoGenerationSettingsToolStripMenuItem.Click
        If Not Ready(True) Then Return
        Try
            LedgerIDAutoGenFrm.MdiParent = MdiMainFrm : LedgerIDAutoGenFrm.Show()
        Catch ex As Exception : ShowFailure("Unable to open numbering settings.", ex) : End Try
    End Sub

    Private Sub SettingsBtn_Click(sender As Object, e As EventArgs) Handles SettingsBtn.Click
        ' The settings menu opens at the cursor's screen position.
        If Ready(True) Then ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub

    Private Sub ShortKeysToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShortKeysToolStripMenuItem.Click
        MessageBox.Show(Me, ShortKeyTxt.Text, "Shortcut keys", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The file holds the search mode as one line of plain text in the application's directory.
    ''' </summary>
    Private Shared Function SearchModePath() As String
        Return IO.Path.Combine(My.Application.Info.DirectoryPath, "LSTPartySearch.dll")
    End Function

    ''' <summary>
    ''' Starts from "Search By Name" and accepts the saved line only if the combo already lists it;
    ''' I/O and access errors keep the default.
    ''' </summary>
    Private Sub RestoreSearchMode()
        Dim value = "Search By Name"
        Try
            If IO.File.Exists(SearchModePath()) Then
                Using stream As New StreamReader(SearchModePath())
                    Dim savedValue = stream.ReadLine()
                    If savedValue IsNot Nothing AndAlso ItemSearchModeComboBox.Items.Contains(savedValue) Then value = savedValue
                End Using
            End If
        Catch exception As IO.IOException
        Catch exception As UnauthorizedAccessException
        End Try
        ItemSearchModeComboBox.Text = value
    End Sub

    ''' <summary>
    ''' Nothing is written until hasLoaded is set, and write errors are ignored so closing never
    ''' fails on them.
    ''' </summary>
    Private Sub SaveSearchMode()
        If Not hasLoaded Then Return
        Try
            IO.File.WriteAllText(SearchModePath(), ItemSearchModeComboBox.Text & Environment.NewLine)
        Catch exception As IO.IOException
        Catch exception As UnauthorizedAccessException
        End Try
    End Sub

    ''' <summary>
    ''' Stopping first makes each start give one tick; a tick while loading or busy is dropped, not
    ''' retried.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        If Not hasLoaded OrElse isBusy Then Return
        ApplySearchFilter()
        RefreshSelectedDisplay()
    End Sub

    Private Sub permissiontimer_Tick(sender As Object, e As EventArgs) Handles permissiontimer.Tick
        permissiontimer.Stop()
    End Sub

    Private Sub okclicktimer_Tick(sender As Object, e As EventArgs) Handles okclicktimer.Tick
        ' Runs the OK action one tick after the timer is started, not from the event that started
        ' it.
        okclicktimer.Stop() : OkBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Escape is handled even while busy or loading; other keys need a loaded, idle form. Delete
    ''' needs Ctrl, and Enter is left alone while the search-mode combo or a button has focus.
    ''' Up/Down return without suppressing, so the grid still receives the arrow after taking focus.
    ''' </summary>
    Private Sub PartyHead_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Button1_Click(sender, e) : e.SuppressKeyPress = True : Return
        End If
        If isBusy OrElse Not hasLoaded Then Return
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down
                If SearchText2.Focused Then LedgerHeadTblDataGridView.Focus()
                Return
            Case Keys.F3 : NewBtn_Click(sender, e)
            Case Keys.F2 : EditBtn_Click(sender, e)
            Case Keys.Delete
                If Not e.Control Then Return
                DeleteBtn_Click(sender, e)
            Case Keys.F9 : TDatails_Click(sender, e)
            Case Keys.F8 : StandardStatBttn_Click(sender, e)
            Case Keys.F12 : ShiftBtn_Click(sender, e)
            Case Keys.Enter
                If ItemSearchModeComboBox.ContainsFocus OrElse TypeOf ActiveControl Is Button Then Return
                OkBtn_Click(sender, e)
            Case Else : Return
        End Select
        e.SuppressKeyPress = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing is refused while a delete runs; FormClosing enforces the same rule for every
        ' other way of closing.
        If Not isDeleting Then Close()
    End Sub

    Private Sub PartyHead_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If isDeleting Then e.Cancel = True : Return
        ' Timers are stopped so no tick runs against a closing form, and the search mode is saved
        ' last.
        Timer1.Stop() : permissiontimer.Stop() : okclicktimer.Stop() : SaveSearchMode()
    End Sub

    Private Sub ShowFailure(message As String, ex As Exception)
        ' The message is skipped once the form is disposing or disposed, since it uses the form as
        ' owner.
        If Not Me.IsDisposed AndAlso Not Me.Disposing Then MessageBox.Show(Me, message & Environment.NewLine & ex.Message, "Parties", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        ' The offsets taken at mouse-down keep the cursor at the same point on the form while it
        ' moves.
        If drag Then Top = Cursor.Position.Y - mousey : Left = Cursor.Position.X - mousex
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True : mousex = Cursor.Position.X - Left : mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False : Me.Refresh()
    End Sub

    Private Sub PartyHead_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The border shape is resized to the form's full size on each activation.
        RectangleShape2.Width = Me.Width : RectangleShape2.Height = Me.Height : RectangleShape2.Left = 0 : RectangleShape2.Top = 0
    End Sub

End Class
End Namespace
