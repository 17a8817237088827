' Collects the details of a new party, a customer or supplier ledger, and hands the saved row to
' whichever related forms are open. On load, the choice lists are read on a background task, bound
' to the form, and then the fields are reset to defaults that depend on the party category. While
' the user types, the ID and name fields lose a fixed set of characters, the ID can be pre-filled
' from a serial series, and three address lines are rebuilt from the structured address fields.
' The shared flags isLoading and isSaving make most handlers do nothing, and
' suppressAddressUpdates stops the address rebuild during a reset.
Imports System.ComponentModel
Imports System.Globalization
Imports Microsoft.VisualBasic.PowerPacks

Namespace Global.DordaFen
Partial Public Class NewPartyHead
    Inherits Form

    ''' <summary>
    ''' Enabled is True only when Status, once trimmed, equals "Enable" in any letter case, so "
    ''' enable " counts but "Enabled" does not.
    ''' </summary>
    Private Class SerialSettings
        Public Id As Integer
        Public Status As String = String.Empty
        Public Prefix As String = String.Empty
        Public LastValue As String = String.Empty
        Public ReadOnly Property Enabled As Boolean
            Get
                Return Status.Trim().Equals("Enable", StringComparison.OrdinalIgnoreCase)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the tables built by LoadPartyChoices on the worker thread back to the UI thread,
    ''' where the Load handler binds each one.
    ''' </summary>
    Private Class LoadResult
        Public Employees As DataTable
        Public Taxes As DataTable
        Public States As DataTable
        Public Areas As DataTable
        Public Series As SerialSettings
    End Class

    Private Class SaveRequest
        Public Category As String
        Public Values As Dictionary(Of String, Object)
        Public ExpectedSeries As SerialSettings
        Public GenerateId As Boolean
    End Class

    ''' <summary>
    ''' ValidationMessage starts empty rather than Nothing, so it can be tested with string
    ''' comparisons directly.
    ''' </summary>
    Private Class SaveResult
        Public Party As DataRow
        Public Series As SerialSettings
        Public ValidationMessage As String = String.Empty
    End Class

    ''' <summary>
    ''' Saves the caller's isLoading and restores that value rather than False, because Load calls
    ''' this while isLoading is already True. The Finally block puts both flags back even if a
    ''' default-setting call throws.
    ''' </summary>
    Private Sub ResetForNextParty()
        Dim previousLoadState = isLoading
        isLoading = True
        suppressAddressUpdates = True

        Try
            ' Only TextBox editors are cleared here; other editor types are given their defaults
            ' further down.
            For Each editor In GetPartyEditors().Values.OfType(Of TextBox)()
                editor.Clear()
            Next

            ' The address lines are cleared directly because suppressAddressUpdates stops the
            ' address handler from rebuilding them during the reset.
            For Each propertyLine In New TextBox() {AD1, AD2, AD3, AD4}
                propertyLine.Clear()
            Next

            ' With the remembered city line empty, the next address rebuild keeps the whole of AD3
            ' as user text, and AD3 has just been cleared.
            lastGeneratedPartyCityLine = String.Empty
            generatedIdPreview = String.Empty
            CreditLimitDaysTxt.Text = "90"
            CreditLimitAmtTxt.Text = "90"
            CriditDaysAction.Text = "ALLOW"
            CreditLimitAmtAction.Text = "ALLOW"
            DiscPerTxt.Text = "0"
            ShelfRentTXT.Text = "0"
            ' Suppliers default to Cost Price and Credit, and every other category defaults to
            ' Retail Price and Cash.
            PriceListCmb.Text = If(partyCategory = "Suppliers", "Cost Price", "Retail Price")
            MOPCmb.Text = If(partyCategory = "Suppliers", "Credit", "Cash")
            DefTaxCalcCmb.Text = "Rate Excluded Tax"
            ' Picks the first item only when the list has items; -1 clears the selection instead
            ' of throwing on an empty list.
            AreaCmb.SelectedIndex = If(AreaCmb.Items.Count > 0, 0, -1)
            RestoreCustomerCategory()
            ComboBox2.SelectedIndex = If(ComboBox2.Items.Count > 0, 0, -1)
            CreditLimitApplicableChk.Checked = False
            ' Called explicitly because setting Checked to False raises CheckedChanged only when
            ' the value actually changes, and the credit fields must still end up hidden.
            UpdateCreditLimitFields()
            SelectDefaultState()
            ApplyTransactionDefaults()
            SelectDefaultTaxCategory()
            TabControl1.SelectedTab = TabPage1
        Finally
            suppressAddressUpdates = False
            isLoading = previousLoadState
        End Try

        ' Focus is set after the Finally block, so the flags are already restored when focus
        ' events fire.
        LedNameTxt.Focus()
    End Sub

    Private Sub PublishSavedParty(saved As DataRow, selectInCaller As Boolean)
        Dim ledgerForm = VisibleForm(Of PartyHead)()
        If ledgerForm IsNot Nothing Then
            ' With preserveChanges False, the saved values overwrite any row with the same key.
            ' MissingSchemaAction.Ignore drops any columns LedgerHeadTbl lacks.
            ledgerForm.DordaFenDBDataSet.LedgerHeadTbl.Merge(saved.Table, False, MissingSchemaAction.Ignore)
            Dim mergedRow = ledgerForm.DordaFenDBDataSet.LedgerHeadTbl.Rows.Find(saved("LedID"))
            ' AcceptChanges marks the merged row Unchanged, so that form's table does not hold it
            ' as a pending edit.
            If mergedRow IsNot Nothing Then mergedRow.AcceptChanges()
            If selectInCaller Then
                ledgerForm.ItemSearchModeComboBox.Text = "Search By Name"
                ledgerForm.SearchText2.Text = SavedText(saved, "LedName")
                ledgerForm.okclicktimer.Enabled = True
            End If
        End If
        ' Without selectInCaller, only the open ledger list is refreshed.
        If Not selectInCaller Then Return

        Dim transactionForm = VisibleForm(Of MainTransaction2)()
        Dim projectForm = VisibleForm(Of NewProject)()
        Dim hasWipSelector = VisibleForm(Of SelectWIP)() IsNot Nothing
        ' The transaction form wins unless SelectWIP is open. Because AndAlso binds tighter than
        ' OrElse, the project form is filled when a transaction form and SelectWIP are both open,
        ' or when ProjectDashboard is open. For example, with only NewProject and ProjectDashboard
        ' visible, the second branch runs.
        If transactionForm IsNot Nothing AndAlso Not hasWipSelector Then
            ApplySavedPartyToTransaction(transactionForm, saved)
        ElseIf projectForm IsNot Nothing AndAlso (transactionForm IsNot Nothing AndAlso hasWipSelector OrElse VisibleForm(Of ProjectDashboard)() IsNot Nothing) Then
            projectForm.CustomerNameTxt.Text = SavedText(saved, "LedName")
            projectForm.CustomerContactTxt.Text = SavedText(saved, "LedgID")
            projectForm.CustomerAddress.Text = SavedText(saved, "LedAddress")
            projectForm.ProjectLocationTxt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Convert.ToString turns DBNull into an empty string, so null columns appear as blank text.
    ''' </summary>
    Private Shared Function SavedText(row As DataRow, columnName As String) As String
        Return Convert.ToString(row(columnName), CultureInfo.CurrentCulture)
    End Function

    Private Shared Sub ApplySavedPartyToTransaction(form As MainTransaction2, saved As DataRow)
        form.PartyMain.Text = SavedText(saved, "LedName")
        form.TaxNoTXT.Text = SavedText(saved, "LedTaxReg")
        form.PartyMOB.Text = SavedText(saved, "LedMobNo")
        form.PartyAddressTxt.Text = SavedText(saved, "LedAddress")
        form.PricelistCombo.Text = SavedText(saved, "LedDefaultPricelist")
        form.MSModeOfPaymentComboBox.Text = SavedText(saved, "LedDefaultMOP")
        form.DiscPers.Text = SavedText(saved, "LedDefaultDiscPer")
        form.AreaTxt.Text = SavedText(saved, "LedArea")
        form.ComboBox1.Text = SavedText(saved, "DefTAXCatShortNo")
        form.PartyStateTXT.Text = SavedText(saved, "LedState")
        form.PartyStateCodeTXT.Text = SavedText(saved, "LedStateID")
        form.CRTxt.Text = SavedText(saved, "CRIdentifier")
        form.StreetTXT.Text = SavedText(saved, "Street")
        form.BlockTXT.Text = SavedText(saved, "Block")
        form.BldgTXT.Text = SavedText(saved, "Building")
        form.FlatTXT.Text = SavedText(saved, "RoomUnit")
        form.CityTXT.Text = SavedText(saved, "City")
        form.CountryCodeTXT.Text = SavedText(saved, "CountryCode")
        form.PartyType.Text = SavedText(saved, "LedLedgerType")
        form.CountryTxt.Text = SavedText(saved, "PartyCountry")
        form.PartyCategory.Text = SavedText(saved, "PartyCategory")

        ' Unlike SavedText, these conversions throw on DBNull, so both credit columns must hold
        ' values.
        Dim creditAmount = Convert.ToDecimal(saved("LedCreditLimitAmt"), CultureInfo.CurrentCulture)
        Dim creditDays = Convert.ToInt32(saved("LedCreditDaysLimit"), CultureInfo.CurrentCulture)
        ' Zero means no limit: an amount or day count of 0 shows "Open" with ALLOW, whatever
        ' permission is stored.
        form.CreditLimitLBL.Text = If(creditAmount = 0D, "Open", creditAmount.ToString(CultureInfo.CurrentCulture))
        form.LimitPermissonLBL.Text = If(creditAmount = 0D, "ALLOW", SavedText(saved, "LedCreditLimitAmtPermission"))
        form.CreditDaysTxt.Text = If(creditDays = 0, "Open", creditDays.ToString(CultureInfo.CurrentCulture))
        form.CreditDaysIFExceed.Text = If(creditDays = 0, "ALLOW", SavedText(saved, "LedCreditDaysPermission"))
        ' Val reads leading digits, so a tax number "29ABC" gives 29 and B to B, while "ABC" gives
        ' 0 and B to C. Interstate is kept only for B to B parties; a B to C party is always shown
        ' as intrastate.
        form.GSTTType.Text = If(MdiMainFrm.ComStateLabel2.Text = form.PartyStateTXT.Text, "INTRASTATE - SAME STATE", "INTERSTATE - OTHER STATE")
        form.GSTBusType.Text = If(Val(form.TaxNoTXT.Text) > 0, "B to B", "B to C")
        If form.GSTTType.Text = "INTERSTATE - OTHER STATE" AndAlso form.GSTBusType.Text = "B to C" Then
            form.GSTTType.Text = "INTRASTATE - SAME STATE"
        End If
        ' The salesman is filled only while the field still shows the placeholder text "Employee".
        If form.EmployeeTxt.Text = "Employee" Then form.EmployeeTxt.Text = SavedText(saved, "LedDefaultSalesMan")
        form.TaxModeCmb.Text = SavedText(saved, "LedDefTaxCalculation")
        If creditDays > 0 Then
            ' Checked before setting the date, because a DateTimePicker rejects a value past
            ' MaxDate. For example, with MaxDate 60 days after the transaction date, 90 credit
            ' days throws, and the fields set above keep their new values.
            If creditDays > (form.DueDatePicker.MaxDate - form.DatePicMain.Value).TotalDays Then
                Throw New InvalidOperationException("The credit period exceeds the transaction's supported due date.")
            End If
            form.DueDatePicker.Value = form.DatePicMain.Value.AddDays(creditDays)
        End If
        form.ParOtstLbl.Text = "0"
        form.ReferMain.Focus()
    End Sub

    ''' <summary>
    ''' Fills the ID only when it is empty and the form is idle. With a series enabled, prefix "C-"
    ''' and next serial 17 give "C-17". Otherwise the party name is copied.
    ''' </summary>
    Private Sub LedIdTxt_GotFocus(sender As Object, e As EventArgs) Handles LedIdTxt.GotFocus
        If isLoading OrElse isSaving OrElse LedIdTxt.Text.Length > 0 Then Return
        If currentSeries.Enabled Then
            generatedIdPreview = CleanPartyIdentifier(currentSeries.Prefix &
                                                       GetNextSerialNumber(currentSeries).ToString(CultureInfo.InvariantCulture))
            LedIdTxt.Text = generatedIdPreview
        Else
            LedIdTxt.Text = LedNameTxt.Text
        End If
    End Sub

    ''' <summary>
    ''' Removes double quote, apostrophe, !, %, *, backtick and &amp;, so "A&amp;B's" becomes "ABs".
    ''' </summary>
    Private Shared Function CleanPartyIdentifier(value As String) As String
        Dim blockedCharacters = New Char() {""""c, "'"c, "!"c, "%"c, "*"c, "`"c, "&"c}
        Return New String(value.Where(Function(character) Not blockedCharacters.Contains(character)).ToArray())
    End Function

    Private Sub PartyIdentifier_TextChanged(sender As Object, e As EventArgs) Handles LedIdTxt.TextChanged, LedNameTxt.TextChanged
        Dim editor = DirectCast(sender, TextBox)
        Dim cleaned = CleanPartyIdentifier(editor.Text)
        ' Setting Text below raises TextChanged again, but the cleaned text is unchanged by a
        ' second cleaning, so this return ends the recursion.
        If cleaned = editor.Text Then Return

        ' The caret keeps its place by counting the characters that survive before it. For "AB&C"
        ' with the caret after "&", the prefix "AB&" cleans to length 2, so the caret lands after
        ' "B".
        Dim selectionStart = CleanPartyIdentifier(editor.Text.Substring(0, editor.SelectionStart)).Length
        editor.Text = cleaned
        editor.SelectionStart = Math.Min(selectionStart, cleaned.Length)
    End Sub

    Private Sub DisplayNameTxt_GotFocus(sender As Object, e As EventArgs) Handles DisplayNameTxt.GotFocus
        ' On first focus, an empty display name takes the party name.
        If Not isLoading AndAlso Not isSaving AndAlso DisplayNameTxt.Text.Length = 0 Then DisplayNameTxt.Text = LedNameTxt.Text
    End Sub

    Private Sub NewPartyHead_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is refused while a save is running; Button4 and Escape also do nothing then.
        If isSaving Then e.Cancel = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Not isSaving Then Close()
    End Sub

    ''' <summary>
    ''' F6 saves and closes, and F5 saves and keeps the form open. SuppressKeyPress stops the key
    ''' from reaching the focused control.
    ''' </summary>
    Private Sub NewPartyHead_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If isLoading OrElse isSaving Then Return
        If e.KeyCode = Keys.Escape Then
            Close()
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.F6 Then
            saveclose_Click(sender, e)
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.F5 Then
            SaveBtn2_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Enter acts like Tab in text, combo and check boxes; returning True swallows the key. While
    ''' loading or saving, Enter is swallowed everywhere. On other controls, such as buttons, Enter
    ''' keeps its normal meaning.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If keyData = Keys.Enter Then
            If isLoading OrElse isSaving Then Return True
            Dim focused = FocusedChild(Me)
            If TypeOf focused Is TextBoxBase OrElse TypeOf focused Is ComboBox OrElse TypeOf focused Is CheckBox Then
                Dim combo = TryCast(focused, ComboBox)
                ' Any open drop-down list is closed before focus moves on.
                If combo IsNot Nothing Then combo.DroppedDown = False
                SelectNextControl(focused, True, True, True, True)
                Return True
            End If
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' Descends through the children that contain focus to reach the deepest one. When no child has
    ''' focus, it returns the parent itself.
    ''' </summary>
    Private Shared Function FocusedChild(parent As Control) As Control
        For Each child As Control In parent.Controls
            If child.ContainsFocus Then Return FocusedChild(child)
        Next
        Return parent
    End Function

    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        If isLoading OrElse isSaving Then Return
        NewArea.MdiParent = MdiMainFrm
        NewArea.Show()
    End Sub

#Region "Movesform"
    ''' <summary>
    ''' The offset captured on MouseDown keeps the grab point under the cursor. With the cursor at
    ''' 500 and Left at 300, mousex is 200, so moving the cursor to 520 puts Left at 320.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub
#End Region

    ''' <summary>
    ''' Each time the form is activated, the border shape is stretched to cover the whole form.
    ''' </summary>
    Private Sub NewPartyHead_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Each tab button selects its page and focuses that page's first field.
    ''' </summary>
    Private Sub NextBtn1_Click(sender As Object, e As EventArgs) Handles NextBtn1.Click
        TabControl1.SelectedTab = TabPage2
        CreditLimitApplicableChk.Focus()
    End Sub

    Private Sub NextBtn2_Click(sender As Object, e As EventArgs) Handles NextBtn2.Click
        TabControl1.SelectedTab = TabPage3
        DiscPerTxt.Focus()
    End Sub

    Private Sub PreviousBtn1_Click(sender As Object, e As EventArgs) Handles PreviousBtn1.Click
        TabControl1.SelectedTab = TabPage1
        LedStateComboBox.Focus()
    End Sub

    Private Sub PreviousBtn2_Click(sender As Object, e As EventArgs) Handles PreviousBtn2.Click
        TabControl1.SelectedTab = TabPage2
        CreditLimitApplicableChk.Focus()
    End Sub

    Private Sub CreditLimitApplicableChk_CheckedChanged(sender As Object, e As EventArgs) Handles CreditLimitApplicableChk.CheckedChanged
        UpdateCreditLimitFields()
    End Sub

    ''' <summary>
    ''' All six credit-limit controls are shown only while the check box is ticked; hiding them
    ''' leaves their values in place.
    ''' </summary>
    Private Sub UpdateCreditLimitFields()
        Dim enabled = CreditLimitApplicableChk.Checked
        Button10.Visible = enabled
        CreditLimitDaysTxt.Visible = enabled
        CriditDaysAction.Visible = enabled
        Button25.Visible = enabled
        CreditLimitAmtTxt.Visible = enabled
        CreditLimitAmtAction.Visible = enabled
    End Sub

    ''' <summary>
    ''' Rebuilds AD1 to AD3 from the structured fields. AD3 may hold user text after the generated
    ''' city line, so the previous generated part is cut off and the rest is appended again. For
    ''' example, with last line "Alpha, QQ" and AD3 "Alpha, QQ, North", changing the city to "Beta"
    ''' gives "Beta, QQ, North".
    ''' </summary>
    Private Sub PartyAddressFields_TextChanged(sender As Object, e As EventArgs) Handles CRTxt.TextChanged, StreetTXT.TextChanged, BlockTXT.TextChanged, BldgTXT.TextChanged,
        FlatTXT.TextChanged, CityTXT.TextChanged, CountryCodeTXT.TextChanged,
        CountryTxt.TextChanged
        If suppressAddressUpdates Then Return
        Dim cityStateLine = AD3.Text.Trim()
        If lastGeneratedPartyCityLine <> "" AndAlso cityStateLine.StartsWith(lastGeneratedPartyCityLine, StringComparison.Ordinal) Then
            cityStateLine = cityStateLine.Substring(lastGeneratedPartyCityLine.Length).TrimStart(","c, " "c)
        End If
        Dim registration = ""
        ' AD1 holds only the registration and becomes empty when CR is blank.
        If CRTxt.Text.Trim() <> "" Then registration = "CR : " & CRTxt.Text.Trim()
        Dim lines = New List(Of String)()
        If StreetTXT.Text.Trim() <> "" Then lines.Add("Street: " & StreetTXT.Text.Trim())
        If BlockTXT.Text.Trim() <> "" Then lines.Add("Block: " & BlockTXT.Text.Trim())
        If BldgTXT.Text.Trim() <> "" Then lines.Add("Building: " & BldgTXT.Text.Trim())
        If FlatTXT.Text.Trim() <> "" Then lines.Add("Flat/Unit: " & FlatTXT.Text.Trim())
        Dim cityLine = New List(Of String)()
        If CityTXT.Text.Trim() <> "" Then cityLine.Add(CityTXT.Text.Trim())
        If CountryCodeTXT.Text.Trim() <> "" Then cityLine.Add(CountryCodeTXT.Text.Trim())
        If CountryTxt.Text.Trim() <> "" Then cityLine.Add(CountryTxt.Text.Trim())
        ' Remembered so that the next rebuild can tell this generated text apart from the user's
        ' own text in AD3.
        lastGeneratedPartyCityLine = String.Join(", ", cityLine.ToArray())
        Dim combinedCityLine = lastGeneratedPartyCityLine
        If cityStateLine <> "" Then combinedCityLine &= If(combinedCityLine <> "", ", ", "") & cityStateLine
        AD1.Text = registration
        AD2.Text = String.Join(", ", lines.ToArray())
        AD3.Text = combinedCityLine
    End Sub

    ''' <summary>
    ''' Control values are read into locals before Task.Run, because LoadPartyChoices runs off the
    ''' UI thread. The first reset shows defaults at once; the second applies those that need the
    ''' bound lists, such as the first area.
    ''' </summary>
    Private Async Sub NewPartyHead_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        SetBusy(True)
        Try
            partyCategory = NormalizeCategory(MdiMainFrm.VCTemp.Text)
            MoveLbl.Text = partyCategory
            ResetForNextParty()
            connectionString = Form1.DTConText.Text
            Dim userGroup = MdiMainFrm.UsergroupLBL.Text
            Dim companyCountry = MdiMainFrm.ComCountryTextBox.Text
            Dim result As LoadResult = Await Task.Run(Function() LoadPartyChoices(userGroup, companyCountry))
            ' The form may have been closed during the await, so nothing is bound to disposed
            ' controls.
            If IsDisposed OrElse Disposing Then Return
            BindChoices(LedgerHeadTblBindingSource, result.Employees)
            BindChoices(LedgerHeadTblBindingSource1, result.Employees)
            BindChoices(TaxCategoryHeadBindingSource, result.Taxes)
            BindChoices(StateListTBLBindingSource, result.States)
            BindAreaChoices(result.Areas)
            ApplySerialSettings(result.Series)
            Dim taxCategoryEditable = Not MdiMainFrm.ComTaxTypeLabel1.Text.Equals("GST", StringComparison.OrdinalIgnoreCase)
            Button11.Enabled = taxCategoryEditable
            ComboBox1.Enabled = taxCategoryEditable
            ' Writes the same GST flag into the busyControls entries, so the stored value for
            ' these two controls matches the rule.
            If busyControls.ContainsKey(Button11) Then busyControls(Button11) = taxCategoryEditable
            If busyControls.ContainsKey(ComboBox1) Then busyControls(ComboBox1) = taxCategoryEditable
            ResetForNextParty()
            pernewtxt.Text = "Allow"
        Catch ex As Exception
            ' A load failure shows the message and closes the form, unless the form is already
            ' gone.
            If Not IsDisposed AndAlso Not Disposing Then
                MessageBox.Show(Me, "Unable to open New Party." & Environment.NewLine & ex.Message, "New Party", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Close()
            End If
        Finally
            ' isLoading is cleared on every path, while busy state and focus are touched only on a
            ' live form.
            isLoading = False
            If Not IsDisposed AndAlso Not Disposing Then
                SetBusy(False)
                LedNameTxt.Focus()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' SaveBtn2 and F5 keep the form open by passing False; saveclose and F6 pass True.
    ''' </summary>
    Private Async Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        Await SavePartyAsync(False)
    End Sub

    Private Async Sub saveclose_Click(sender As Object, e As EventArgs) Handles saveclose.Click
        Await SavePartyAsync(True)
    End Sub
End Class
End Namespace
