' Supports a customer or supplier entry form. It builds the party table schema, maps column names
' to editor controls, loads lookup lists from SQL Server, binds them to the combos and picks
' starting values. LoadChoices opens its own connection and checks the user's new-party permission
' before reading employees, tax categories, states, areas and serial settings into one LoadResult.
' BindChoices and BindAreaChoices attach those tables to binding sources. SetComboText and the
' SelectDefault methods then choose initial entries. NormalizeCategory reduces the category to the
' exact spellings "Customers" or "Suppliers", which later code compares against by plain equality.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class NewPartyHead
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts from the typed ledger table and adds PartyCountry and PartyCategory as 100-character
    ''' string columns only when they are missing, so the returned schema has both columns either
    ''' way.
    ''' </summary>
    Private Shared Function CreatePartySchema() As DataTable
        Dim table As New DordaFenDBDataSet.LedgerHeadTblDataTable()
        For Each columName As String In {"PartyCountry", "PartyCategory"}
            If Not table.Columns.Contains(columName) Then
                table.Columns.Add(columName, GetType(String)).MaxLength = 100
            End If
        Next
        Return table
    End Function

    Private Function GetPartyEditors() As Dictionary(Of String, Control)
        ' Keys match column names case-insensitively, so "ledname" finds LedNameTxt.
        ' Dictionary.Add throws on a duplicate key, so each column can be listed only once.
        Dim editors As New Dictionary(Of String, Control)(StringComparer.OrdinalIgnoreCase)
        editors.Add("LedName", LedNameTxt)
        editors.Add("LedgID", LedIdTxt)
        editors.Add("LedDisplayName", DisplayNameTxt)
        editors.Add("LedTaxReg", TaxRegNo)
        editors.Add("LedMobNo", MobNoTxt)
        editors.Add("LedEmail", EmailTxt)
        editors.Add("LedAddress", AddressTxt)
        editors.Add("LedDescription", DescriptionTxt)
        editors.Add("LedState", LedStateComboBox)
        editors.Add("LedStateID", StateCodeTxt)
        editors.Add("LedArea", AreaCmb)
        editors.Add("DefTAXCatShortNo", ComboBox1)
        editors.Add("LedCreditLimitAmt", CreditLimitAmtTxt)
        editors.Add("LedCreditLimitAmtPermission", CreditLimitAmtAction)
        editors.Add("LedCreditDaysLimit", CreditLimitDaysTxt)
        editors.Add("LedCreditDaysPermission", CriditDaysAction)
        editors.Add("LedDefaultPricelist", PriceListCmb)
        editors.Add("LedDefaultMOP", MOPCmb)
        editors.Add("LedDefaultDiscPer", DiscPerTxt)
        editors.Add("LedDefaultSalesMan", ComboBox2)
        editors.Add("LedShelfRent", ShelfRentTXT)
        editors.Add("LedFixedLine", Fixlinetxt)
        editors.Add("LedDefTaxCalculation", DefTaxCalcCmb)
        editors.Add("CRIdentifier", CRTxt)
        editors.Add("Street", StreetTXT)
        editors.Add("Block", BlockTXT)
        editors.Add("Building", BldgTXT)
        editors.Add("RoomUnit", FlatTXT)
        editors.Add("City", CityTXT)
        editors.Add("CountryCode", CountryCodeTXT)
        editors.Add("PartyCountry", CountryTxt)
        editors.Add("PartyCategory", PartyCategoryCmb)
        Return editors
    End Function

    ''' <summary>
    ''' Trims the input and compares it case-insensitively, returning the canonical spelling; for
    ''' example " suppliers " becomes "Suppliers". Any other value, including an empty string,
    ''' throws.
    ''' </summary>
    Private Shared Function NormalizeCategory(category As String) As String
        If category.Trim().Equals("Customers", StringComparison.OrdinalIgnoreCase) Then Return "Customers"
        If category.Trim().Equals("Suppliers", StringComparison.OrdinalIgnoreCase) Then Return "Suppliers"
        Throw New InvalidOperationException("Open this form from Customers or Suppliers.")
    End Function
    Private Shared Function LoadChoices(connectionText As String, userName As String, category As String, country As String) As LoadResult
        Using connection As New SqlConnection(connectionText)
            connection.Open()
            ' The permission check runs before any lookup query, so a denied user gets an
            ' exception and no lookup data is read.
            EnsureNewAllowed(connection, Nothing, userName, category)
            ' Suppliers list INPUT tax categories; every other category lists OUTPUT ones.
            Dim taxLedgerType As String = If(category = "Suppliers", "INPUT", "OUTPUT")
            Dim result As New LoadResult With {
                .Employees = ReadChoices(connection, "SELECT LedID, LedName, LedgID, LedDisplayName, LedMobNo FROM dbo.LedgerHeadTbl WHERE LedLedgerType = @Value ORDER BY LedName", New SqlParameter("@Value", SqlDbType.VarChar, 50) With {.Value = "Employee"}),
                .Taxes = ReadChoices(connection, "SELECT TAXCatShorName FROM dbo.TaxCategoryHead WHERE TAXCatShortNo = @Value ORDER BY TAXCatShorName", New SqlParameter("@Value", SqlDbType.VarChar, 50) With {.Value = taxLedgerType}),
                .States = ReadChoices(connection, "SELECT StState FROM dbo.StateListTBL WHERE StateCountry = @Value ORDER BY StState", New SqlParameter("@Value", SqlDbType.VarChar, 100) With {.Value = country}),
                .Areas = ReadChoices(connection, "SELECT AriaID, PartyAreaName FROM dbo.AreaPartyTBL ORDER BY PartyAreaName")
            }
            result.Series = ReadSerialSettings(connection, Nothing, False)
            Return result
        End Using
    End Function

    ''' <summary>
    ''' Runs one query and returns its rows in a new DataTable. The adapter opens nothing itself
    ''' here because the caller passes an already open connection.
    ''' </summary>
    Private Shared Function ReadChoices(connection As SqlConnection, sql As String, ParamArray parameters As SqlParameter()) As DataTable
        Using command As New SqlCommand(sql, connection)
            command.CommandTimeout = DatabaseTimeout
            command.Parameters.AddRange(parameters)
            Using adapter As New SqlDataAdapter(command)
                Dim result As New DataTable()
                adapter.Fill(result)
                Return result
            End Using
        End Using
    End Function

    Private Shared Sub BindChoices(source As BindingSource, table As DataTable)
        ' BeginInit and EndInit group the three assignments so the binding source applies them
        ' together. Finally guarantees EndInit runs even if an assignment throws.
        CType(source, ISupportInitialize).BeginInit()
        Try
            ' The filter and member are cleared before the new table is assigned, so an earlier
            ' filter or member name is not applied to a table that may lack those columns.
            source.Filter = Nothing
            source.DataMember = String.Empty
            source.DataSource = table
        Finally
            CType(source, ISupportInitialize).EndInit()
        End Try
    End Sub

    Private Sub BindAreaChoices(table As DataTable)
        ' Loaded rows are merged into the form's typed AreaPartyTBL, and columns the typed table
        ' lacks are dropped. The combo is then bound to that typed table rather than the raw query
        ' result.
        Me.DordaFenDBDataSet.AreaPartyTBL.Merge(table, False, MissingSchemaAction.Ignore)
        BindChoices(AreaPartyTBLBindingSource, Me.DordaFenDBDataSet.AreaPartyTBL)
    End Sub

    ''' <summary>
    ''' An empty value clears the selection. A value not yet in the list is first added so that
    ''' setting Text can show it. For a DataView-backed BindingSource it becomes a new row with only
    ''' the display column set; for an unbound combo it becomes a plain item. Other data sources get
    ''' no new entry.
    ''' </summary>
    Private Shared Sub SetComboText(combo As ComboBox, value As String)
        If value.Length = 0 Then
            combo.SelectedIndex = -1
        ElseIf combo.FindStringExact(value) < 0 Then
            Dim source = TryCast(combo.DataSource, BindingSource)
            If source IsNot Nothing Then
                Dim view = TryCast(source.List, DataView)
                If view IsNot Nothing Then
                    Dim row = view.Table.NewRow()
                    row(combo.DisplayMember) = value
                    view.Table.Rows.Add(row)
                End If
            ElseIf combo.DataSource Is Nothing Then
                combo.Items.Add(value)
            End If
        End If
        combo.Text = value
    End Sub

    Private Sub ApplyTransactionDefaults()
        ' Defaults come from the first visible MainTransaction2 form; when none is open, the
        ' combos keep their current values.
        Dim owner = VisibleForm(Of MainTransaction2)()
        If owner Is Nothing Then Return
        SetComboText(ComboBox2, owner.EmployeeTxt.Text)
        SetComboText(DefTaxCalcCmb, owner.TaxModeCmb.Text)
    End Sub

    Private Sub SelectDefaultTaxCategory()
        Dim defaultName = If(partyCategory = "Suppliers", "Standard Rated Domestic Purchases", "Standard Rated Sales")
        ' FindStringExact returns -1 when the name is absent, which leaves no tax category
        ' selected.
        ComboBox1.SelectedIndex = ComboBox1.FindStringExact(defaultName)
    End Sub

    Private Sub SelectDefaultState()
        ' Selects the first loaded state, or clears the selection when the list is empty.
        LedStateComboBox.SelectedIndex = If(LedStateComboBox.Items.Count > 0, 0, -1)
    End Sub

    Private Shared Function VisibleForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(form) form.Visible)
    End Function

    Private Shared Sub EnsureNewAllowed(connection As SqlConnection, transaction As SqlTransaction, userName As String, category As String)
        Using command As New SqlCommand("SELECT PNew FROM dbo.UsrPrmiss WHERE PerUserName = @UserName AND PVoucher = @Voucher", connection, transaction)
            command.CommandTimeout = DatabaseTimeout
            command.Parameters.Add("@UserName", SqlDbType.VarChar, 100).Value = userName
            command.Parameters.Add("@Voucher", SqlDbType.VarChar, 100).Value = category
            Dim hasPermission = False
            Using reader = command.ExecuteReader()
                ' Every matching row must read "Allow", compared trimmed and case-insensitively.
                ' For example, rows "Allow" and "Deny" throw on the second row. No rows at all
                ' sets nothing and fails the check below.
                While reader.Read()
                    hasPermission = True
                    If Not Convert.ToString(reader(0), CultureInfo.InvariantCulture).Trim().Equals("Allow", StringComparison.OrdinalIgnoreCase) Then
                        Throw New UnauthorizedAccessException("You do not have permission to create this party.")
                    End If
                End While
            End Using
            If Not hasPermission Then
                Throw New UnauthorizedAccessException("New-party permission is not configured for this user.")
            End If
        End Using
    End Sub
End Class
End Namespace
