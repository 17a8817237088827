' Loads one customer or supplier into this edit form on a background task and later saves only the
' fields that changed. Load reads the selected row's LedID, runs LoadParty off the UI thread,
' binds the lookup lists, then fills each editor control and records originalValues and
' loadedControlText as the baseline. The save handler builds changes from that baseline, passes
' both to SaveParty on a background task, then refreshes open party rows and closes. The isLoading
' and isSaving flags, together with SetBusy, stop a save from starting while a load or another
' save is still running.
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class EditPartyHead
    Inherits System.Windows.Forms.Form

    Private Async Sub EditPartyHead_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        permissiontimer.Stop()
        Timer1.Stop()
        SetBusy(True)

        Try
            Dim selectedRow As DataRow = GetSelectedPartyRow()
            ' A missing row or a null LedID aborts the load, and the Catch block then shows the
            ' message and closes the form.
            If selectedRow Is Nothing OrElse selectedRow.IsNull("LedID") Then Throw New InvalidOperationException("Select a customer or supplier before opening Edit.")

            partyId = Convert.ToInt32(selectedRow("LedID"), CultureInfo.InvariantCulture)
            ' Control values are read here on the UI thread because the Task.Run lambda below must
            ' not touch WinForms controls.
            connectionString = My.Forms.Form1.DTConText.Text
            Dim userGroup As String = My.Forms.MdiMainFrm.UsergroupLBL.Text
            Dim companyCountry As String = My.Forms.MdiMainFrm.ComCountryTextBox.Text
            Dim editorNames As String() = GetPartyEditors().Keys.ToArray()

            Dim result As PartyLoadResult = Await Task.Run(Function() LoadParty(connectionString, partyId, userGroup, companyCountry, editorNames))

            ' The form may have been closed during the await, so this returns without touching
            ' disposed controls; Finally still runs.
            If IsDisposed OrElse Disposing Then Return

            partyType = Convert.ToString(result.Party("LedLedgerType"), CultureInfo.InvariantCulture)
            ' Matching ignores case, so "supplier" gives "Suppliers", while any other value,
            ' including an empty one, gives "Customers".
            MoveLbl.Text = If(partyType.Equals("Supplier", StringComparison.OrdinalIgnoreCase), "Suppliers", "Customers")
            pernewtxt.Text = "Allow"

            BindLookup(TaxCategoryHeadBindingSource, result.Taxes)
            BindLookup(StateListTBLBindingSource, result.States)
            BindLookup(AreaPartyTBLBindingSource, result.Areas)
            BindLookup(LedgerHeadTblBindingSource1, result.Employees)

            originalValues = RowValues(result.Party)
            addressFieldsReady = False

            For Each editor As KeyValuePair(Of String, Control) In GetPartyEditors()
                ' A DBNull field converts to an empty string, and other values are formatted with
                ' the user's culture for display.
                Dim valueText As String = Convert.ToString(result.Party(editor.Key), CultureInfo.CurrentCulture)
                Dim combo As ComboBox = TryCast(editor.Value, ComboBox)
                If combo IsNot Nothing Then EnsureComboValue(combo, valueText)
                editor.Value.Text = valueText
                ' The text is stored as the control reports it after assignment, which can differ
                ' from valueText, so later comparisons use what the control actually showed.
                loadedControlText(editor.Key) = editor.Value.Text
            Next

            PartyNameTxtMain.Text = Convert.ToString(originalValues("LedName"), CultureInfo.InvariantCulture)
            Button11.Enabled = True
            ComboBox1.Enabled = True
            InitializePartyAddressEditing()
            UpdateCreditLimitVisibility()
        Catch ex As Exception
            If Not IsDisposed AndAlso Not Disposing Then
                MessageBox.Show(Me, "Unable to open this party." & Environment.NewLine & ex.Message, "Edit Party", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Close()
            End If
        Finally
            isLoading = False
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False)
        End Try
    End Sub

    Private Async Sub saveclose_Click(sender As Object, e As EventArgs) Handles saveclose.Click
        ' A click during a load or save, or after a failed load, is ignored.
        If isLoading OrElse isSaving OrElse originalValues Is Nothing Then Return

        Dim changes As Dictionary(Of String, Object)
        Try
            changes = CaptureChanges()
        Catch ex As InvalidOperationException
            MessageBox.Show(Me, ex.Message, "Edit Party", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End Try

        ' With nothing changed, the form closes without contacting the database.
        If changes.Count = 0 Then
            Close()
            Return
        End If

        isSaving = True
        SetBusy(True)
        Dim savedParty As DataRow = Nothing

        Try
            Dim userGroup As String = My.Forms.MdiMainFrm.UsergroupLBL.Text
            Dim editorNames As String() = GetPartyEditors().Keys.ToArray()
            ' SaveParty receives the load-time values as well as the changes.
            savedParty = Await Task.Run(Function() SaveParty(connectionString, partyId, userGroup, originalValues, changes, editorNames))
        Catch ex As Exception
            ' After a failure savedParty stays Nothing, so the form stays open.
            MessageBox.Show(Me, "The save could not be completed or confirmed. Reload this party before retrying." & Environment.NewLine & ex.Message, "Edit Party", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            isSaving = False
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False)
        End Try

        If savedParty Is Nothing OrElse IsDisposed Then Return

        Try
            ' A refresh failure does not undo the save, so the user is told to refresh manually
            ' and the form still closes.
            RefreshOpenPartyRows(savedParty)
        Catch ex As Exception
            MessageBox.Show(Me, "The party was saved. Refresh the party list to see the changes.", "Edit Party", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Close()
    End Sub

End Class
End Namespace
