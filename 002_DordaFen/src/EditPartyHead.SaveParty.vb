' Saves edits to a party ledger row and keeps the edit form's controls and free-text address in
' step. SaveParty runs one SQL transaction: it re-reads the stored row, checks edit permission,
' rejects the save if any originally loaded value has changed since, checks name uniqueness, then
' runs one batch that updates the party row and every linked table copying its fields under the
' old name, and re-reads the result before committing. RefreshOpenPartyRows then merges the saved
' row into other open forms' cached tables. The address handlers depend on
' InitializePartyAddressEditing having recorded baseline values first; each user edit strips the
' text generated from the old value out of the address memo and rebuilds it.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.DordaFen
Partial Public Class EditPartyHead
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the party row together with its tax, state, area and employee lookup tables as one
    ''' result.
    ''' </summary>
    Private Class PartyLoadResult
        Public Party As DataRow
        Public Taxes As DataTable
        Public States As DataTable
        Public Areas As DataTable
        Public Employees As DataTable
    End Class

    ''' <summary>
    ''' Here original holds the values the form loaded, changes holds only the columns being
    ''' written, and columns lists what to read back. The returned row is read inside the same
    ''' transaction after the update. Any exception rolls everything back and is rethrown to the
    ''' caller.
    ''' </summary>
    Private Shared Function SaveParty(
        connectionText As String,
        id As Integer,
        userName As String,
        original As Dictionary(Of String, Object),
        changes As Dictionary(Of String, Object),
        columns As String()) As DataRow

        Using connection As New SqlConnection(connectionText)
            connection.Open()

            Using transaction As SqlTransaction = connection.BeginTransaction()
                Try
                    ' Reading inside the transaction means the concurrency check and the update
                    ' below see the same stored state.
                    Dim current As DataRow = ReadPartyRow(
                        connection,
                        transaction,
                        id,
                        columns,
                        True)

                    ' The permission check uses the ledger type stored in the database, not the
                    ' one shown on the form.
                    EnsureEditAllowed(
                        connection,
                        transaction,
                        userName,
                        Convert.ToString(current("LedLedgerType"), CultureInfo.InvariantCulture))

                    ' Each loaded value must still equal the stored one. For example, if LedName
                    ' was loaded as "A" but is now "B", the save stops here and nothing is
                    ' written.
                    For Each item In original
                        If SameValue(item.Value, current(item.Key)) = False Then
                            Throw New InvalidOperationException("This party was changed by another user. Close and reopen it before saving.")
                        End If
                    Next

                    ' After the loop this equals the stored name, which the linked-table updates
                    ' match on.
                    Dim oldName As String = Convert.ToString(original("LedName"), CultureInfo.InvariantCulture)

                    ' The check runs only when the name is being changed; the party's own LedID is
                    ' excluded, so keeping a name never conflicts with itself.
                    If changes.ContainsKey("LedName") Then
                        EnsureUniquePartyName(
                            connection,
                            transaction,
                            id,
                            CStr(changes("LedName")),
                            "This party name already exists.")
                    End If

                    ' Linked rows are found by name, so if two ledgers share the old name their
                    ' rows cannot be told apart and the save is refused.
                    Dim linked As Dictionary(Of String, Dictionary(Of String, String)) = BuildLinkedChanges(changes)
                    If linked.Count > 0 Then
                        EnsureUniquePartyName(
                            connection,
                            transaction,
                            id,
                            oldName,
                            "More than one ledger uses the old party name. Resolve that duplicate before changing linked details.")
                    End If

                    ' The head update and every linked update go out as one batch on this
                    ' transaction, so they commit or roll back together.
                    Using command As SqlCommand = BuildSaveCommand(id, oldName, changes, linked)
                        command.Connection = connection
                        command.Transaction = transaction
                        command.ExecuteNonQuery()
                    End Using

                    Dim saved As DataRow = ReadPartyRow(
                        connection,
                        transaction,
                        id,
                        columns,
                        False)

                    transaction.Commit()
                    Return saved
                Catch
                    Try
                        transaction.Rollback()
                    Catch
                    End Try
                    Throw
                End Try
            End Using
        End Using
    End Function


    ''' <summary>
    ''' UPDLOCK with HOLDLOCK keeps the matching key range locked until the transaction ends, so no
    ''' other session can take the name between this check and the update. ExecuteScalar returns
    ''' Nothing when no other row matches.
    ''' </summary>
    Private Shared Sub EnsureUniquePartyName(
        connection As SqlConnection,
        transaction As SqlTransaction,
        id As Integer,
        name As String,
        message As String)

        Using command As New SqlCommand(
            "SELECT TOP (1) LedID FROM dbo.LedgerHeadTbl WITH (UPDLOCK, HOLDLOCK) WHERE LedName = @Name AND LedID <> @Id",
            connection,
            transaction)
            command.CommandTimeout = DatabaseTimeout
            command.Parameters.Add("@Name", SqlDbType.VarChar, 250).Value = name
            command.Parameters.Add("@Id", SqlDbType.Int).Value = id
            Dim existingId As Object = command.ExecuteScalar()

            If existingId IsNot Nothing Then
                Throw New InvalidOperationException(message)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Maps each changed party column to the columns in other tables that copy it, grouped by table
    ''' and the column that holds the party name. Only columns present in changes are added. For
    ''' example, if LedTaxReg and LedName both change, the "TransactionsTBL|MParty" group gets
    ''' MTaxNo from LedTaxReg and MParty from LedName, which becomes one UPDATE for that table.
    ''' </summary>
    Private Shared Function BuildLinkedChanges(changes As Dictionary(Of String, Object)) As Dictionary(Of String, Dictionary(Of String, String))
        Dim groups As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.Ordinal)

        AddLinkedChange(groups, changes, "LedTaxReg", "TransactionsTBL", "MParty", "MTaxNo")
        AddLinkedChange(groups, changes, "LedState", "TransactionsTBL", "MParty", "MPartyState")
        AddLinkedChange(groups, changes, "LedStateID", "TransactionsTBL", "MParty", "MPartyStateCode")
        AddLinkedChange(groups, changes, "LedArea", "TransactionsTBL", "MParty", "MArea")
        AddLinkedChange(groups, changes, "DefTAXCatShortNo", "TransactionsTBL", "MParty", "MTAXCatShortNo")
        AddLinkedChange(groups, changes, "LedName", "TransactionsTBL", "MParty", "MParty")

        AddLinkedChange(groups, changes, "LedTaxReg", "TransactionSingleTBL", "MSParyt", "MSTaxNo")
        AddLinkedChange(groups, changes, "LedState", "TransactionSingleTBL", "MSParyt", "MSPartyState")
        AddLinkedChange(groups, changes, "LedStateID", "TransactionSingleTBL", "MSParyt", "MSPartyStateCode")
        AddLinkedChange(groups, changes, "LedArea", "TransactionSingleTBL", "MSParyt", "MSArea")
        AddLinkedChange(groups, changes, "DefTAXCatShortNo", "TransactionSingleTBL", "MSParyt", "MSTAXCatShortNo")
        AddLinkedChange(groups, changes, "LedName", "TransactionSingleTBL", "MSParyt", "MSParyt")
        AddLinkedChange(groups, changes, "LedName", "TransactionSingleTBL", "MSMOPCashAccount", "MSMOPCashAccount")
        AddLinkedChange(groups, changes, "LedName", "TransactionSingleTBL", "MSMOPBankAccount", "MSMOPBankAccount")
        AddLinkedChange(groups, changes, "LedName", "TransactionSingleTBL", "MSMOPCreditAccount", "MSMOPCreditAccount")

        AddLinkedChange(groups, changes, "LedName", "LedgerMainTBL", "LedLedgerName", "LedLedgerName")
        AddLinkedChange(groups, changes, "LedName", "LedgerMainTBL", "Ledger2", "Ledger2")
        AddLinkedChange(groups, changes, "LedName", "LedgerVoucherTBL", "LedSinDebitLedger", "LedSinDebitLedger")
        AddLinkedChange(groups, changes, "LedName", "LedgerVoucherTBL", "LedSinCreditLedger", "LedSinCreditLedger")
        AddLinkedChange(groups, changes, "LedName", "YearEndBalanceTBL", "Ledger", "Ledger")
        AddLinkedChange(groups, changes, "LedName", "BudgetAssign", "BudgetAssiLedger", "BudgetAssiLedger")

        AddLinkedChange(groups, changes, "LedAddress", "ProjectHead", "ProjectCustomer", "ProjectCustomerAddress")
        AddLinkedChange(groups, changes, "LedMobNo", "ProjectHead", "ProjectCustomer", "ProjectCustomerMobile")
        AddLinkedChange(groups, changes, "LedName", "ProjectHead", "ProjectCustomer", "ProjectCustomer")
        AddLinkedChange(groups, changes, "LedName", "ItemHeadTbl", "ItemSupplier", "ItemSupplier")
        AddLinkedChange(groups, changes, "LedName", "TransactionsTBL", "MRebateSupplier", "MRebateSupplier")

        Return groups
    End Function

    ''' <summary>
    ''' The inner dictionary maps target column to source column. Add throws if a target column
    ''' repeats within a group, so each group may list a target column once.
    ''' </summary>
    Private Shared Sub AddLinkedChange(
        groups As Dictionary(Of String, Dictionary(Of String, String)),
        changes As Dictionary(Of String, Object),
        sourceColumn As String,
        table As String,
        keyColumn As String,
        targetColumn As String)

        If changes.ContainsKey(sourceColumn) = False Then
            Return
        End If

        ' BuildSaveCommand splits this key back into table and key column on the "|" character.
        Dim key As String = table & "|" & keyColumn
        If groups.ContainsKey(key) = False Then
            groups.Add(key, New Dictionary(Of String, String)(StringComparer.Ordinal))
        End If

        groups(key).Add(targetColumn, sourceColumn)
    End Sub

    Private Shared Function BuildSaveCommand(
        id As Integer,
        oldName As String,
        changes As Dictionary(Of String, Object),
        linked As Dictionary(Of String, Dictionary(Of String, String))) As SqlCommand

        Dim command As New SqlCommand()
        command.CommandTimeout = DatabaseTimeout
        command.Parameters.Add("@Id", SqlDbType.Int).Value = id
        command.Parameters.Add("@OriginalName", SqlDbType.VarChar, 250).Value = oldName

        Dim setters As New List(Of String)()

        For Each item In changes
            ' The linked assignments refer to these names, which works because AddLinkedChange
            ' only records source columns that are in changes.
            Dim parameterName As String = "@Value_" & item.Key
            setters.Add("[" & item.Key & "] = " & parameterName)
            command.Parameters.Add(CreatePartyParameter(parameterName, item.Key, item.Value))
        Next

        ' XACT_ABORT ON makes any runtime error abort the batch and roll back the transaction;
        ' NOCOUNT ON suppresses row-count messages.
        Dim sql As New StringBuilder("SET XACT_ABORT ON; SET NOCOUNT ON;" & Environment.NewLine)
        sql.AppendLine("UPDATE dbo.LedgerHeadTbl SET " & String.Join(", ", setters) & " WHERE LedID = @Id;")
        ' @@ROWCOUNT is read straight after the head update. Anything but one row raises a
        ' severity 16 error, which reaches the client as an exception, and RETURN skips the linked
        ' updates.
        sql.AppendLine("IF @@ROWCOUNT <> 1 BEGIN RAISERROR ('The party could not be updated.', 16, 1); RETURN; END;")

        For Each item In linked
            Dim target As String() = item.Key.Split("|"c)
            Dim assignments As IEnumerable(Of String) = item.Value.Select(Function(field) "[" & field.Key & "] = @Value_" & field.Value)
            ' Only rows still carrying the old name are updated, including the name column itself
            ' where it is also the key.
            sql.AppendLine("UPDATE dbo.[" & target(0) & "] SET " & String.Join(", ", assignments) & " WHERE [" & target(1) & "] = @OriginalName;")
        Next

        command.CommandText = sql.ToString()
        Return command
    End Function

    ''' <summary>
    ''' The SQL type comes from the party schema column: Decimal becomes Money and Integer becomes
    ''' Int. Other types become VarChar, except the listed columns (NVarChar) and CountryCode
    ''' (Char). String sizes follow MaxLength, with -1 meaning max. For example, MaxLength 250 gives
    ''' Size 250, while an unset MaxLength (-1) or Integer.MaxValue gives -1.
    ''' </summary>
    Private Shared Function CreatePartyParameter(name As String, columnName As String, value As Object) As SqlParameter
        Dim schema As DataColumn = partySchema.Columns(columnName)
        Dim sqlType As SqlDbType = SqlDbType.VarChar

        If schema.DataType Is GetType(Decimal) Then
            sqlType = SqlDbType.Money
        ElseIf schema.DataType Is GetType(Integer) Then
            sqlType = SqlDbType.Int
        Else
            Select Case columnName
                Case "LedDisplayName", "CRIdentifier", "Street", "Block", "Building", "RoomUnit", "City"
                    sqlType = SqlDbType.NVarChar
                Case "CountryCode"
                    sqlType = SqlDbType.[Char]
            End Select
        End If

        Dim parameter As New SqlParameter(name, sqlType) With {.Value = value}
        If schema.DataType Is GetType(String) Then
            parameter.Size = If(schema.MaxLength <> Integer.MaxValue AndAlso schema.MaxLength >= 0, schema.MaxLength, -1)
        End If

        Return parameter
    End Function


    ''' <summary>
    ''' Rows.Find needs the cached table to have a primary key and looks up partyId in it. Only
    ''' columns that exist in both tables and are writable there are copied.
    ''' </summary>
    Private Sub RefreshOpenPartyRows(saved As DataRow)
        For Each openForm As Form In Application.OpenForms
            Dim table As DataTable = Nothing
            ' Only merge the saved values into open party lists that hold this party.
            If TypeOf openForm Is PartyHead Then
                table = DirectCast(openForm, PartyHead).DordaFenDBDataSet.LedgerHeadTbl
            End If
            If TypeOf openForm Is ChartOfAccounts Then
                table = DirectCast(openForm, ChartOfAccounts).DordaFenDBDataSet.LedgerHeadTbl
            End If
            If table Is Nothing Then
                Continue For
            End If

            Dim row As DataRow = table.Rows.Find(partyId)
            ' A deleted row's values cannot be read or written, so it is left alone.
            If row Is Nothing OrElse row.RowState = DataRowState.Deleted Then
                Continue For
            End If

            row.BeginEdit()
            For Each column As DataColumn In saved.Table.Columns
                If table.Columns.Contains(column.ColumnName) AndAlso table.Columns(column.ColumnName).ReadOnly = False Then
                    row(column.ColumnName) = saved(column)
                End If
            Next
            row.EndEdit()
            ' AcceptChanges marks the merged values as unchanged, so the other form does not treat
            ' them as its own pending edits.
            row.AcceptChanges()
        Next
    End Sub

    ''' <summary>
    ''' Closing is cancelled while a save runs, whatever triggered the close.
    ''' </summary>
    Private Sub EditPartyHead_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If isSaving Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' This keeps the cursor-to-form offset taken on mouse down. For example, with Left at 100 and
    ''' the cursor at X 130, mousex is 30; moving the cursor to 200 sets Left to 170.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' The border shape is stretched to the form's current size each time the form is activated.
    ''' </summary>
    Private Sub EditPartyHead_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If isSaving = False Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' An empty box is prefilled with the party name when it gains focus, but not while the form is
    ''' loading.
    ''' </summary>
    Private Sub LedIdTxt_GotFocus(sender As Object, e As EventArgs) Handles LedIdTxt.GotFocus
        If isLoading = False AndAlso LedIdTxt.Text.Length = 0 Then
            LedIdTxt.Text = LedNameTxt.Text
        End If
    End Sub

    Private Sub DisplayNameTxt_GotFocus(sender As Object, e As EventArgs) Handles DisplayNameTxt.GotFocus
        If isLoading = False AndAlso DisplayNameTxt.Text.Length = 0 Then
            DisplayNameTxt.Text = LedNameTxt.Text
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to the next control except in the multiline address and description boxes.
    ''' SuppressKeyPress keeps the key from reaching the focused control.
    ''' </summary>
    Private Sub EditPartyHead_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If isLoading OrElse isSaving Then
            Exit Sub
        End If

        If e.KeyCode = Keys.Enter AndAlso
           AddressTxt.Focused = False AndAlso
           DescriptionTxt.Focused = False Then
            Me.SelectNextControl(ActiveControl, True, True, True, True)
            e.SuppressKeyPress = True
            Exit Sub
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
            e.SuppressKeyPress = True
            Exit Sub
        End If

        If e.KeyCode = Keys.F6 Then
            saveclose_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        If isLoading OrElse isSaving Then
            Exit Sub
        End If

        ' The area form opens as a child of the main MDI window.
        NewArea.MdiParent = MdiMainFrm
        NewArea.Show()
    End Sub

    Private Sub NextBtn1_Click(sender As Object, e As EventArgs) Handles NextBtn1.Click
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub PreviousBtn1_Click(sender As Object, e As EventArgs) Handles PreviousBtn1.Click
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub NextBtn2_Click(sender As Object, e As EventArgs) Handles NextBtn2.Click
        TabControl1.SelectedTab = TabPage3
    End Sub

    Private Sub PreviousBtn2_Click(sender As Object, e As EventArgs) Handles PreviousBtn2.Click
        TabControl1.SelectedTab = TabPage2
    End Sub
    ''' <summary>
    ''' Controls are hidden and disabled together so hidden ones cannot take focus or input.
    ''' </summary>
    Private Sub UpdateCreditLimitVisibility()
        Dim visible As Boolean = CreditLimitApplicableChk.Checked

        For Each child As Control In New Control() {
            Button10,
            CreditLimitDaysTxt,
            CriditDaysAction,
            Button25,
            CreditLimitAmtTxt,
            CreditLimitAmtAction
        }
            child.Visible = visible
            child.Enabled = visible
        Next
    End Sub
    Private Sub CreditLimitApplicableChk_CheckedChanged(sender As Object, e As EventArgs) Handles CreditLimitApplicableChk.CheckedChanged
        UpdateCreditLimitVisibility()
    End Sub

    ''' <summary>
    ''' Records each box's trimmed text as the baseline for later comparisons. Modified is cleared
    ''' so loaded text does not count as a user edit. Only then does the TextChanged handler start
    ''' reacting.
    ''' </summary>
    Private Sub InitializePartyAddressEditing()
        For Each textBox As TextBox In New TextBox() {
            CRTxt,
            StreetTXT,
            BlockTXT,
            BldgTXT,
            FlatTXT,
            CityTXT,
            CountryCodeTXT,
            CountryTxt
        }
            previousAddressValues(textBox) = textBox.Text.Trim()
            textBox.Modified = False
        Next

        addressFieldsReady = True
    End Sub
    ''' <summary>
    ''' Setting Text in code clears Modified, so changes made in code only refresh the stored
    ''' baseline. A user edit removes the old value's text from the memo and then rebuilds the
    ''' address.
    ''' </summary>
    Private Sub PartyAddressFields_TextChanged(sender As Object, e As EventArgs) Handles CountryCodeTXT.TextChanged,
            CityTXT.TextChanged,
            FlatTXT.TextChanged,
            BldgTXT.TextChanged,
            BlockTXT.TextChanged,
            StreetTXT.TextChanged,
            CRTxt.TextChanged,
            CountryTxt.TextChanged

        Dim changedTextBox As TextBox = TryCast(sender, TextBox)
        If addressFieldsReady = False OrElse changedTextBox Is Nothing Then
            Exit Sub
        End If

        Dim previousValue As String = String.Empty
        previousAddressValues.TryGetValue(changedTextBox, previousValue)

        Dim currentValue As String = changedTextBox.Text.Trim()

        If changedTextBox.Modified = False Then
            previousAddressValues(changedTextBox) = currentValue
            Exit Sub
        End If

        ' Clearing Modified means the next event reflects only the next user edit.
        changedTextBox.Modified = False

        If String.Equals(previousValue, currentValue, StringComparison.Ordinal) Then
            Exit Sub
        End If

        ' The memo must be built before the baseline is updated, because
        ' AdditionalPartyAddressText locates text by the previous values. For example, if Street
        ' changes from "Main" to "Main2", "Street: Main" is removed and the rebuilt address shows
        ' "Street: Main2".
        Dim memo As String = AdditionalPartyAddressText(AddressTxt.Text)
        previousAddressValues(changedTextBox) = currentValue
        AddressTxt.Text = ComposePartyAddress(memo)
    End Sub

    ''' <summary>
    ''' Removes from the address the text generated for each field's previous value, leaving only
    ''' hand-typed lines. Label patterns share their index with addressFields. A value is removed
    ''' only when exactly one match is found, so absent or ambiguous text stays. For example, "CR :
    ''' 123\r\nStreet: Main, Block: 4\r\nManama\r\nNear mosque", with previous values 123, Main, 4
    ''' and Manama, reduces to "Near mosque".
    ''' </summary>
    Private Function AdditionalPartyAddressText(address As String) As String
        Dim addressFields As TextBox() = {
            CRTxt,
            StreetTXT,
            BlockTXT,
            BldgTXT,
            FlatTXT,
            CityTXT,
            CountryCodeTXT,
            CountryTxt
        }

        ' Labels that may precede each field's value, in field order.
        Dim fieldLabels As String() = {
            "C\.?R\.?(?:[ \t]*(?:No\.?|Number))?",
            "(?:Street|Road)",
            "Block",
            "(?:Building|Bldg\.?)",
            "(?:Flat[ \t]*/[ \t]*Unit|Flat|Unit|Room)",
            "City",
            "Country[ \t]*Code",
            "Country"
        }
        Dim matchOptions As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Multiline

        For fieldIndex As Integer = 0 To addressFields.Length - 1
            Dim fieldValue As String = String.Empty
            previousAddressValues.TryGetValue(addressFields(fieldIndex), fieldValue)

            If String.IsNullOrEmpty(fieldValue) Then
                Continue For
            End If

            ' Escaping makes dots, slashes and similar characters in a value match literally.
            Dim escapedValue As String = Regex.Escape(fieldValue)
            Dim labelledPattern As String =
                "(?:^|(?<=[,;]))[ \t]*(?:" & fieldLabels(fieldIndex) & ")" &
                "[ \t]*(?:[:#][ \t]*|[ \t]+)" & escapedValue & "(?![\w./-])[ \t]*"
            Dim labelledMatches As MatchCollection = Regex.Matches(address, labelledPattern, matchOptions)

            ' City and country values are written without labels, so also match them bare.
            If labelledMatches.Count = 0 AndAlso fieldIndex >= 5 Then
                Dim bareValuePattern As String = "(?:^|(?<=[,;]))[ \t]*" & escapedValue & "[ \t]*(?=[,;\r\n]|$)"
                labelledMatches = Regex.Matches(address, bareValuePattern, matchOptions)
            End If

            If labelledMatches.Count = 1 Then
                address = address.Remove(labelledMatches(0).Index, labelledMatches(0).Length)
            End If
        Next

        ' CRLF and lone CR are turned into LF before splitting. Commas and semicolons left by
        ' removals are trimmed, and emptied lines are dropped.
        Dim lines As IEnumerable(Of String) = address.Replace(ChrW(13) & ChrW(10), ChrW(10)).Replace(ChrW(13), ChrW(10)).Split(ChrW(10)) _
            .Select(Function(line) line.Trim(" "c, ControlChars.Tab, ","c, ";"c)) _
            .Where(Function(line) line.Length > 0)

        Return String.Join(Environment.NewLine, lines)
    End Function

    ''' <summary>
    ''' Builds the address as a CR line, a line of labelled street, block, building and unit parts,
    ''' an unlabelled line of city, country code and country, then the memo. Empty parts still take
    ''' a line and only trailing line breaks are trimmed. For example, with only Street "Main" and
    ''' City "Manama", the result is a blank line followed by "Street: Main" and "Manama".
    ''' </summary>
    Private Function ComposePartyAddress(additionalText As String) As String
        Dim streetText As String = StreetTXT.Text.Trim()
        Dim blockText As String = BlockTXT.Text.Trim()
        Dim buildingText As String = BldgTXT.Text.Trim()
        Dim unitText As String = FlatTXT.Text.Trim()

        Dim firstLevelAddress As New List(Of String)()
        If streetText.Length > 0 Then
            firstLevelAddress.Add("Street: " & streetText)
        End If
        If blockText.Length > 0 Then
            firstLevelAddress.Add("Block: " & blockText)
        End If
        If buildingText.Length > 0 Then
            firstLevelAddress.Add("Building: " & buildingText)
        End If
        If unitText.Length > 0 Then
            firstLevelAddress.Add("Flat/Unit: " & unitText)
        End If

        Dim locality As String = String.Join(", ", New String() {
            CityTXT.Text.Trim(),
            CountryCodeTXT.Text.Trim(),
            CountryTxt.Text.Trim()
        }.Where(Function(value) value.Length > 0))

        Dim addressParts As List(Of String) =
            New String() {
                If(CRTxt.Text.Trim().Length = 0, String.Empty, "CR : " & CRTxt.Text.Trim()),
                String.Join(", ", firstLevelAddress),
                locality
            }.ToList()

        If additionalText.Length > 0 Then
            addressParts.Add(additionalText)
        End If

        Return String.Join(Environment.NewLine, addressParts) _
            .TrimEnd(ChrW(13), ChrW(10))
    End Function
End Class
End Namespace
