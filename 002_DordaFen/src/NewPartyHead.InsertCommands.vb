' Turns the form's editors into a new party row, as a customer or supplier ledger head, in
' dbo.LedgerHeadTbl. CaptureRequest checks and converts each editor value against partySchema,
' adds fixed classification columns and packs them with the serial settings seen at load into a
' SaveRequest. InsertParty does the rest in one transaction: it locks and re-checks the serial
' row, regenerates the ID when needed, checks for duplicates under locks, runs a parameterized
' insert, advances the serial and reads the new row back. SetBusy disables the form while that
' work runs and later restores each control's earlier Enabled state.
Imports System.Data.SqlClient
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class NewPartyHead
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the first serial row by SLLedID and returns a default SerialSettings when the table
    ''' has none. With lockRow, UPDLOCK plus HOLDLOCK keep the row locked until the transaction
    ''' ends, so two concurrent saves cannot both read the same LedStarting.
    ''' </summary>
    Private Shared Function ReadSerialSettings(connection As SqlConnection, transaction As SqlTransaction, lockRow As Boolean) As SerialSettings
        Dim sql = "SELECT TOP (1) SLLedID, LedGenStatus, LedPrefix, LedStarting FROM dbo.SerialsLedTBL" &
            If(lockRow, " WITH (UPDLOCK, HOLDLOCK)", String.Empty) & " ORDER BY SLLedID"

        Using command As New SqlCommand(sql, connection, transaction)
            command.CommandTimeout = DatabaseTimeout
            Using reader = command.ExecuteReader()
                If Not reader.Read() Then Return New SerialSettings()

                Dim settings = New SerialSettings With {
                    .Id = Convert.ToInt32(reader("SLLedID"), CultureInfo.InvariantCulture),
                    .Status = Convert.ToString(reader("LedGenStatus"), CultureInfo.InvariantCulture),
                    .Prefix = Convert.ToString(reader("LedPrefix"), CultureInfo.InvariantCulture),
                    .LastValue = Convert.ToString(reader("LedStarting"), CultureInfo.InvariantCulture)
                }

                ' The next number is computed only for its checks, so a LedStarting that cannot be
                ' parsed or is out of range fails here rather than later at save time.
                If settings.Enabled Then GetNextSerialNumber(settings)
                Return settings
            End Using
        End Using
    End Function

    ''' <summary>
    ''' LedStarting holds the last number used, so the result is that value plus one. A blank value
    ''' counts as 0, so the first serial is 1. Example: "41" gives 42. Negative values and
    ''' Long.MaxValue are refused, so the +1 cannot overflow.
    ''' </summary>
    Private Shared Function GetNextSerialNumber(settings As SerialSettings) As Long
        Dim current As Long = 0

        If settings.LastValue.Trim().Length > 0 AndAlso Not Long.TryParse(settings.LastValue, NumberStyles.Integer, CultureInfo.InvariantCulture, current) Then
            Throw New InvalidOperationException("The configured party serial number is not a valid whole number.")
        End If

        If current < 0 OrElse current = Long.MaxValue Then
            Throw New InvalidOperationException("The configured party serial number is outside its valid range.")
        End If

        Return current + 1
    End Function

    ''' <summary>
    ''' Keeps the settings as currentSeries for CaptureRequest and binds them as a one-row table.
    ''' Clearing generatedIdPreview means an ID shown earlier is no longer treated as generated.
    ''' </summary>
    Private Sub ApplySerialSettings(settings As SerialSettings)
        currentSeries = settings

        Dim source = New DataTable()
        source.Columns.Add("LedGenStatus", GetType(String))
        source.Columns.Add("LedPrefix", GetType(String))
        source.Columns.Add("LedStarting", GetType(String))
        source.Rows.Add(settings.Status, settings.Prefix, settings.LastValue)

        BindChoices(SerialsLedTBLBindingSource, source)
        generatedIdPreview = String.Empty
    End Sub

    Private Function CaptureRequest() As SaveRequest
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim partyName = LedNameTxt.Text.Trim()
        Dim partyId = LedIdTxt.Text.Trim()
        Dim displayName = DisplayNameTxt.Text.Trim()

        If partyName.Length = 0 Then Throw New InvalidOperationException("Please enter the party name.")
        If displayName.Length = 0 Then displayName = partyName

        ' An ID counts as generated when numbering is on and the ID box is empty or still holds
        ' the unchanged preview. Example: preview "P42" with the box still showing "P42" is
        ' generated; if the user typed "P99", that value is kept.
        Dim generateId = currentSeries.Enabled AndAlso (partyId.Length = 0 OrElse
                            (generatedIdPreview.Length > 0 AndAlso partyId = generatedIdPreview))
        ' A provisional ID lets the required and "Cash" checks pass. InsertParty rebuilds it from
        ' the locked serial row, so the saved ID may be higher if another save advanced the
        ' counter in the meantime.
        If partyId.Length = 0 AndAlso generateId Then
            partyId = CleanPartyIdentifier(currentSeries.Prefix & GetNextSerialNumber(currentSeries).ToString(CultureInfo.InvariantCulture))
        End If
        If partyId.Length = 0 Then Throw New InvalidOperationException("Please enter the party ID.")

        ' The name and the ID are compared without regard to case, so "cash" or "CASH" is refused
        ' as well.
        If partyName.Equals("Cash", StringComparison.OrdinalIgnoreCase) OrElse partyId.Equals("Cash", StringComparison.OrdinalIgnoreCase) Then
            Throw New InvalidOperationException("Cash ledger already exists.")
        End If

        ' Each editor's text is adjusted by column and then converted by ParsePartyValue. A blank
        ' country or category becomes DBNull and skips conversion. Blank contact or tax fields are
        ' stored as the placeholder "Nill".
        For Each editor In GetPartyEditors()
            Dim text As String = editor.Value.Text
            Select Case editor.Key
                Case "PartyCountry", "PartyCategory"
                    text = text.Trim()
                    If text.Length = 0 Then
                        values(editor.Key) = DBNull.Value
                        Continue For
                    End If
                Case "LedName"
                    text = partyName
                Case "LedgID"
                    text = partyId
                Case "LedDisplayName"
                    text = displayName
                Case "LedAddress"
                    text = ComposeAddress({AD1.Text, AD2.Text, AD3.Text, AD4.Text})
                Case "LedMobNo", "LedFixedLine", "LedEmail", "LedTaxReg"
                    If text.Length = 0 Then text = "Nill"
            End Select
            values(editor.Key) = ParsePartyValue(editor.Key, text)
        Next

        ' The classification keys are written after the editor loop, so they replace any editor
        ' value stored under the same key.
        AddClassification(values, partyCategory)

        Return New SaveRequest With {
            .Category = partyCategory,
            .Values = values,
            .ExpectedSeries = currentSeries,
            .GenerateId = generateId
        }
    End Function

    ''' <summary>
    ''' Drops blank or whitespace-only lines and joins the rest, with a newline after the last one
    ''' as well. Example: {"A", "", "B", " "} gives "A", newline, "B", newline. When every line is
    ''' blank, the result is "Nill".
    ''' </summary>
    Private Shared Function ComposeAddress(lines As IEnumerable(Of String)) As String
        Dim parts = lines.Where(Function(line) Not String.IsNullOrWhiteSpace(line)).ToArray()
        If parts.Length = 0 Then Return "Nill"
        Return String.Join(Environment.NewLine, parts) & Environment.NewLine
    End Function

    ''' <summary>
    ''' Only a category that normalizes to "Suppliers" gets the payable, credit-side values. Any
    ''' other category, including an empty one, gets the receivable, debit-side values.
    ''' </summary>
    Private Shared Sub AddClassification(values As Dictionary(Of String, Object), category As String)
        Dim isSupplier = NormalizeCategory(category) = "Suppliers"
        values("LedLedgerType") = If(isSupplier, "Supplier", "Customer")
        values("LedgerUnder") = If(isSupplier, "Liabilities", "Assets")
        values("LedDashboardDisplay") = If(isSupplier, "PAYABLES", "RECEIVABLES")
        values("LedAct") = If(isSupplier, "Cr", "Dr")
        values("LedAccountSpecific") = "Normal"
        values("LED_TITTLE") = If(isSupplier, "LIABILITIES", "ASSETS")
        values("LED_MAINGROUP") = If(isSupplier, "Current Liabilities", "Current Assets")
        values("LED_GROUP") = If(isSupplier, "Account Payables", "Account Receivables")
        values("LED_SUBGROUP") = If(isSupplier, "Trade Payables", "Trade Receivables")
    End Sub

    ''' <summary>
    ''' Gives the user-facing label used in validation and duplicate messages. Any column not listed
    ''' falls back to its raw column name.
    ''' </summary>
    Private Shared Function FieldCaption(columnName As String) As String
        Select Case columnName
            Case "LedName" : Return "Party name"
            Case "LedgID" : Return "Party ID"
            Case "LedDisplayName" : Return "Name on print"
            Case "LedCreditLimitAmt" : Return "Credit limit amount"
            Case "LedCreditDaysLimit" : Return "Credit limit days"
            Case "LedDefaultDiscPer" : Return "Discount percentage"
            Case "LedShelfRent" : Return "Shelf rent"
            Case "LedCreditLimitAmtPermission", "LedCreditDaysPermission" : Return "Credit limit action"
            Case "CRIdentifier" : Return "CR number"
            Case "RoomUnit" : Return "Flat / Unit"
            Case "CountryCode" : Return "Country code"
            Case "LedMobNo" : Return "Mobile number"
            Case "LedFixedLine" : Return "Fixed phone"
            Case "LedEmail" : Return "Email"
            Case "LedTaxReg" : Return "Tax registration number"
            Case "DefTAXCatShortNo" : Return "Tax category"
            Case "LedDefaultSalesMan" : Return "Employee"
            Case "LedState" : Return "State"
            Case "LedStateID" : Return "State code"
            Case "LedArea" : Return "Area"
            Case "LedDefaultPricelist" : Return "Price list"
            Case "LedDefaultMOP" : Return "Mode of payment"
            Case "LedDefTaxCalculation" : Return "Tax calculation"
            Case Else : Return columnName
        End Select
    End Function

    ''' <summary>
    ''' Picks the conversion from the column's DataType in partySchema. Numbers are parsed with the
    ''' current culture, so the decimal separator follows the user's settings.
    ''' </summary>
    Private Shared Function ParsePartyValue(columnName As String, text As String) As Object
        Dim column = partySchema.Columns(columnName)
        If column Is Nothing Then Throw New InvalidOperationException("Unknown party field.")
        Dim label = FieldCaption(columnName)

        If column.DataType Is GetType(Decimal) Then
            Dim amount As Decimal
            If Not Decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, amount) Then
                Throw New InvalidOperationException(label & " must contain a valid amount.")
            End If
            ' The upper bound is the largest SQL Server money value, which matches the Money
            ' parameter type used on insert. Rounding to four places must leave the amount
            ' unchanged, so "12.34567" is refused while "12.3456" is accepted.
            If amount < Decimal.Zero OrElse amount > 922337203685477.5807D OrElse Decimal.Round(amount, 4) <> amount Then
                Throw New InvalidOperationException(label & " requires a non-negative amount with at most four decimal places.")
            End If
            If columnName = "LedDefaultDiscPer" AndAlso amount > 100D Then
                Throw New InvalidOperationException("Discount percentage cannot exceed 100.")
            End If
            Return amount
        ElseIf column.DataType Is GetType(Integer) Then
            Dim days As Integer
            ' Whole-number columns accept only values of zero or more.
            If Not Integer.TryParse(text, NumberStyles.Integer, CultureInfo.CurrentCulture, days) OrElse days < 0 Then
                Throw New InvalidOperationException("Credit limit days must be a non-negative whole number.")
            End If
            Return days
        Else
            ' A MaxLength of zero or less skips the length check. The credit-action match is
            ' case-sensitive, so "allow" is refused.
            If column.MaxLength > 0 AndAlso text.Length > column.MaxLength Then
                Throw New InvalidOperationException(label & " cannot exceed " & column.MaxLength.ToString(CultureInfo.InvariantCulture) & " characters.")
            End If
            If columnName = "LedCreditLimitAmtPermission" OrElse columnName = "LedCreditDaysPermission" Then
                If Not {"ALLOW", "BLOCK", "WARN"}.Contains(text) Then
                    Throw New InvalidOperationException("Choose ALLOW, BLOCK or WARN for each credit limit.")
                End If
            End If
            Return text
        End If
    End Function

    ''' <summary>
    ''' Runs every step in one transaction. A duplicate returns a SaveResult carrying only a
    ''' message. Success returns the row as read back plus the advanced series.
    ''' </summary>
    Private Shared Function InsertParty(connectionText As String, userName As String, request As SaveRequest) As SaveResult
        Using connection As New SqlConnection(connectionText)
            connection.Open()
            Using transaction = connection.BeginTransaction()
                Try
                    ' Runs first, inside the same transaction. Any exception it throws goes to the
                    ' Catch below, which rolls back.
                    EnsureNewAllowed(connection, transaction, userName, request.Category)

                    Dim liveSeries = ReadSerialSettings(connection, transaction, lockRow:=True)
                    ' LastValue is deliberately left out of this comparison. A counter moved by
                    ' another save is not a conflict, because the ID is rebuilt from the live
                    ' value. Only a change of row, on/off state or prefix stops the save.
                    If liveSeries.Id <> request.ExpectedSeries.Id OrElse liveSeries.Enabled <> request.ExpectedSeries.Enabled OrElse liveSeries.Prefix <> request.ExpectedSeries.Prefix Then
                        Throw New InvalidOperationException("Party numbering settings changed. Reopen the form before saving.")
                    End If

                    Dim nextSerial As Long = 0
                    If liveSeries.Enabled Then nextSerial = GetNextSerialNumber(liveSeries)
                    ' Example: prefix "P" with LedStarting "41" gives "P42" before
                    ' CleanPartyIdentifier is applied.
                    If request.GenerateId Then request.Values("LedgID") = CleanPartyIdentifier(liveSeries.Prefix & nextSerial.ToString(CultureInfo.InvariantCulture))

                    Dim duplicate As SaveResult
                    ' The duplicate query holds range locks until commit, so a competing insert of
                    ' the same name or ID has to wait. A duplicate is reported as a result, not an
                    ' exception, after a rollback that releases the locks.
                    Using duplicateCheck = BuildDuplicateCommand(request.Values)
                        duplicateCheck.Connection = connection
                        duplicateCheck.Transaction = transaction
                        duplicate = ReadDuplicateResult(duplicateCheck.ExecuteScalar(), request.Values)
                    End Using
                    If duplicate IsNot Nothing Then
                        transaction.Rollback()
                        Return duplicate
                    End If

                    Dim newId As Integer
                    Using insertCommand = BuildInsertCommand(request.Values)
                        insertCommand.Connection = connection
                        insertCommand.Transaction = transaction
                        newId = Convert.ToInt32(insertCommand.ExecuteScalar(), CultureInfo.InvariantCulture)
                    End Using
                    If newId <= 0 Then Throw New InvalidOperationException("The new party ID could not be confirmed.")

                    If liveSeries.Enabled Then
                        ' Stores the number just used as the new LedStarting, keeping the rule
                        ' that it holds the last used value. Anything other than exactly one
                        ' updated row aborts the whole save.
                        Using advance As New SqlCommand("UPDATE dbo.SerialsLedTBL SET LedStarting = @Next WHERE SLLedID = @Id; SELECT @@ROWCOUNT;", connection, transaction)
                            advance.CommandTimeout = DatabaseTimeout
                            advance.Parameters.Add("@Next", SqlDbType.VarChar, 100).Value = nextSerial.ToString(CultureInfo.InvariantCulture)
                            advance.Parameters.Add("@Id", SqlDbType.Int).Value = liveSeries.Id

                            Dim changed = Convert.ToInt32(advance.ExecuteScalar(), CultureInfo.InvariantCulture)
                            If changed <> 1 Then Throw New InvalidOperationException("The party serial could not be advanced.")
                        End Using
                        ' Updates the returned series so the caller sees the counter as it was
                        ' stored.
                        liveSeries.LastValue = nextSerial.ToString(CultureInfo.InvariantCulture)
                    End If

                    Dim insertedRow As DataRow
                    ' Reads the whole row back so the caller gets database-filled columns as well
                    ' as the values it sent.
                    Using read As New SqlCommand("SELECT * FROM dbo.LedgerHeadTbl WHERE LedID = @Id", connection, transaction)
                        read.CommandTimeout = DatabaseTimeout
                        read.Parameters.Add("@Id", SqlDbType.Int).Value = newId
                        Using reader = read.ExecuteReader()
                            Dim table As New DataTable()
                            table.Load(reader)
                            If table.Rows.Count <> 1 Then Throw New InvalidOperationException("The inserted party could not be read back.")
                            insertedRow = table.Rows(0)
                        End Using
                    End Using

                    transaction.Commit()
                    Return New SaveResult With {.Party = insertedRow, .Series = liveSeries}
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
    ''' LOWER on both sides makes the match case-insensitive. When both name and ID match, CASE
    ''' reports LedName. The command is built without a connection, and the caller attaches its
    ''' connection and transaction.
    ''' </summary>
    Private Shared Function BuildDuplicateCommand(values As Dictionary(Of String, Object)) As SqlCommand
        Dim command As New SqlCommand(
            "SELECT TOP (1) CASE WHEN LOWER(LedName) = LOWER(@Name) THEN 'LedName' ELSE 'LedgID' END AS DuplicateField FROM dbo.LedgerHeadTbl WITH (UPDLOCK, HOLDLOCK) WHERE LOWER(LedName) = LOWER(@Name) OR LOWER(LedgID) = LOWER(@Id)")
        command.CommandTimeout = DatabaseTimeout
        command.Parameters.Add(CreatePartyParameter("@Name", "LedName", values("LedName")))
        command.Parameters.Add(CreatePartyParameter("@Id", "LedgID", values("LedgID")))
        Return command
    End Function

    ''' <summary>
    ''' ExecuteScalar gives Nothing when no row matched, which means no duplicate. Any value other
    ''' than the two expected field names is treated as an error.
    ''' </summary>
    Private Shared Function ReadDuplicateResult(duplicateField As Object, values As Dictionary(Of String, Object)) As SaveResult
        If duplicateField Is Nothing Then Return Nothing
        Dim field = TryCast(duplicateField, String)
        If Not {"LedName", "LedgID"}.Contains(field) Then Throw New InvalidOperationException("The duplicate-party check returned an unexpected result.")

        Dim message = FieldCaption(field) & " already exists: " & Convert.ToString(values(field), CultureInfo.CurrentCulture) &
            Environment.NewLine & "Enter a different value, or edit the existing party."
        Return New SaveResult With {.ValidationMessage = message}
    End Function

    ''' <summary>
    ''' Column names come from the dictionary keys. CreatePartyParameter throws for any key missing
    ''' from partySchema before the SQL text is built, so every bracketed name is a schema column.
    ''' XACT_ABORT makes a runtime error roll back the whole transaction.
    ''' </summary>
    Private Shared Function BuildInsertCommand(values As Dictionary(Of String, Object)) As SqlCommand
        Dim command As New SqlCommand() With {.CommandTimeout = DatabaseTimeout}
        Dim columns As New List(Of String)()
        Dim parameterNames As New List(Of String)()

        For Each item In values
            columns.Add("[" & item.Key & "]")
            parameterNames.Add("@Value_" & item.Key)
            command.Parameters.Add(CreatePartyParameter("@Value_" & item.Key, item.Key, item.Value))
        Next

        command.CommandText = "SET XACT_ABORT ON; SET NOCOUNT ON; INSERT INTO dbo.LedgerHeadTbl (" & String.Join(", ", columns) & ") VALUES (" &
                              String.Join(", ", parameterNames) & "); SELECT CAST(SCOPE_IDENTITY() AS int);"
        Return command
    End Function

    ''' <summary>
    ''' Maps schema types to SQL types: Decimal to Money, Integer to Int, and other columns to
    ''' VarChar, except the listed Unicode columns and CountryCode. String parameters take the
    ''' column's MaxLength as size. A MaxLength below zero or equal to Integer.MaxValue becomes -1,
    ''' which means MAX.
    ''' </summary>
    Private Shared Function CreatePartyParameter(name As String, columnName As String, value As Object) As SqlParameter
        Dim column = partySchema.Columns(columnName)
        If column Is Nothing Then Throw New InvalidOperationException("Unknown party field.")

        Dim sqlType As SqlDbType = SqlDbType.VarChar
        If column.DataType Is GetType(Decimal) Then
            sqlType = SqlDbType.Money
        ElseIf column.DataType Is GetType(Integer) Then
            sqlType = SqlDbType.Int
        Else
            Select Case columnName
                Case "LedDisplayName", "CRIdentifier", "Street", "Block", "Building", "RoomUnit", "City"
                    sqlType = SqlDbType.NVarChar
                Case "CountryCode"
                    sqlType = SqlDbType.Char
            End Select
        End If

        Dim parameter As New SqlParameter(name, sqlType) With {.Value = value}
        If column.DataType Is GetType(String) Then parameter.Size = If(column.MaxLength = Integer.MaxValue OrElse column.MaxLength < 0, -1, column.MaxLength)
        Return parameter
    End Function

    ''' <summary>
    ''' Records each top-level control's Enabled state before disabling it, skipping Button4,
    ''' MoveLbl and ShapeContainer1. A repeated busy call returns early so the saved states are not
    ''' overwritten with False. Clearing busy restores those states and empties the map.
    ''' </summary>
    Private Sub SetBusy(busy As Boolean)
        UseWaitCursor = busy
        If busy Then
            If busyControls.Count > 0 Then Return

            For Each ctl As Control In Controls
                If ctl Is Button4 OrElse ctl Is MoveLbl OrElse ctl Is ShapeContainer1 Then Continue For
                busyControls(ctl) = ctl.Enabled
            Next
            For Each busyCtl In busyControls.Keys
                busyCtl.Enabled = False
            Next
        Else
            For Each item In busyControls
                item.Key.Enabled = item.Value
            Next
            busyControls.Clear()
        End If
    End Sub
End Class
End Namespace
