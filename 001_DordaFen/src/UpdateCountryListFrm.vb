''' <summary>
''' Keeps a country table and a state table in a typed dataset, shows them in bound grids, and can
''' fill both with a fixed set of countries and their regions. On load, both table adapters take the
''' connection string from Form1's DTConText box and then fill their tables. The navigator's save
''' button writes all pending edits in one call. The seeding handler works through a long fixed
''' sequence of check-then-insert steps: it filters a binding source to one name, compares a text
''' box with that name, and on a mismatch adds a row through the grid and writes it to the database
''' at once. Each country comes before its own states, and the form closes after a pass that
''' completes.
''' </summary>
Public Class UpdateCountryListFrm
    ''' <summary>
    ''' Load handler. Both connection strings are set before either Fill, because Fill opens the
    ''' adapter's connection with whatever string it holds at that moment. The state table is filled
    ''' first, then the country table, so both grids have data before the form is shown.
    ''' </summary>
    Private Sub UpdateCountryListFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is read as plain text from DTConText on Form1's default instance.
        ' That box must hold a usable string when this form loads; otherwise the Fill calls below
        ' fail.
        StateListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Both adapters get the same string, so both tables are read from and written to one
        ' database.
        CountryListTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Fill loads the current database rows into the dataset. The seeding checks further down
        ' filter only these loaded rows, never the database itself, so rows added by others after
        ' this point are not seen.
        StateListTBLTableAdapter.Fill(DordaFenDBDataSet.StateListTBL)
        Me.CountryListTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CountryListTBL)
    End Sub

    ''' <summary>
    ''' Save button on the grid navigator. Validate pushes any value still being typed in the
    ''' focused control into its binding. EndEdit commits the country source's current row into the
    ''' table. UpdateAll then sends the inserts, updates and deletes of every table in the dataset
    ''' in one call.
    ''' </summary>
    Private Sub CountryListTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CountryListTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        ' This ends only the country source's pending edit. A state row still under edit in its
        ' own binding source stays pending and is not part of what UpdateAll sends.
        Me.CountryListTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Closes the form. Grid edits that the save button has not yet written are not sent to the
    ''' database.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Seeding handler. For each fixed name it filters the matching binding source, compares a text
    ''' box with the name, and inserts only when they differ. Every new row is written before the
    ''' next name is checked. The sequence covers seven countries and 76 states, so against two
    ''' empty tables one click makes 83 separate Update calls, each carrying one insert.
    ''' </summary>
    Private Sub UpdBtn_Click(sender As Object, e As EventArgs) Handles UpdBtn.Click
        ' The wait cursor and disabled button are set before the Try, so the Finally below always
        ' undoes them, whether the pass ends normally or with an exception.
        Me.Cursor = Cursors.WaitCursor
        UpdBtn.Enabled = False
        ' The whole pass runs in one go on the UI thread. If any insert throws, the rows already
        ' written stay in the database, the Finally restores the button and cursor, and the
        ' message and Close after End Try are skipped because the exception leaves the handler.
        Try

        ' Setting Filter narrows the country source's view to rows whose ConCountry equals the
        ' quoted literal. The single quotes belong to the filter expression syntax, so a name with
        ' an apostrophe in it would need the apostrophe doubled inside this string.
        CountryListTBLBindingSource.Filter = "ConCountry ='BAHRAIN'"
        ' The decision to insert rests entirely on this text comparison, made after the filter is
        ' applied. When the text box does not read exactly BAHRAIN, a country row is added. When
        ' it does, the whole block is skipped and nothing is written.
        If ConCountryTextBox.Text <> "BAHRAIN" Then
            ' AddNew appends a blank row to the underlying table through the filtered source. The
            ' cell writes below rely on the grid's CurrentRow being that new row.
            CountryListTBLBindingSource.AddNew()
            ' Cells 1 to 7 are filled by position, so these indexes must stay in step with the
            ' grid's column order. Cell 0 is never written here and keeps whatever default the new
            ' row receives.
            CountryListTBLDataGridView.CurrentRow.Cells(1).Value = "BAHRAIN"
            CountryListTBLDataGridView.CurrentRow.Cells(2).Value = "International"
            CountryListTBLDataGridView.CurrentRow.Cells(3).Value = "Dinars"
            CountryListTBLDataGridView.CurrentRow.Cells(4).Value = "Fils"
            ' Cell 5 is stored as the text shown, not as a number. BAHRAIN and KUWAIT get three
            ' characters here; the other five countries get two.
            CountryListTBLDataGridView.CurrentRow.Cells(5).Value = "000"
            CountryListTBLDataGridView.CurrentRow.Cells(6).Value = "BHD"
            CountryListTBLDataGridView.CurrentRow.Cells(7).Value = "VAT"
            ' Every block uses the same order: Validate, then EndEdit, then Update. EndEdit turns
            ' the pending new row into a committed added row, and Update sends only added, changed
            ' or deleted rows. Without EndEdit, the new row would not be part of the insert.
            Me.Validate()
            Me.CountryListTBLBindingSource.EndEdit()
            ' Update on this adapter writes only the country table's pending changes, here a
            ' single insert. Each country therefore reaches the database before any of its states
            ' are added.
            Me.CountryListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' STATE
        StateListTBLBindingSource.Filter = "StState ='CAPITAL GOVERNORATE'"
        ' State blocks follow the same check-then-insert pattern, but use the state binding
        ' source, the StState column and StStateTextBox instead of the country ones.
        If StStateTextBox.Text <> "CAPITAL GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            ' A state row records its country only as text in cell 1. That text is written with
            ' the same spelling as the country row's cell 1 above, BAHRAIN in this case.
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "BAHRAIN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "CAPITAL GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            ' Each state is written on its own. Against an empty state table, the four BAHRAIN
            ' states take four separate Update calls.
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' A new Filter assignment replaces the previous expression instead of adding to it, so
        ' this check sees only rows named MUHARRAQ GOVERNORATE.
        StateListTBLBindingSource.Filter = "StState ='MUHARRAQ GOVERNORATE'"
        If StStateTextBox.Text <> "MUHARRAQ GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "BAHRAIN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MUHARRAQ GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            ' After an Update succeeds, the written row is marked unchanged in the dataset. Later
            ' Update calls on the same adapter therefore send only the row just added, not the
            ' ones added earlier.
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        StateListTBLBindingSource.Filter = "StState ='NORTHERN GOVERNORATE'"
        If StStateTextBox.Text <> "NORTHERN GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "BAHRAIN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "NORTHERN GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            ' If the database rejects this row, the exception leaves the Try right here. The
            ' remaining BAHRAIN state and every later country and state are then not processed in
            ' this run.
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        StateListTBLBindingSource.Filter = "StState ='SOUTHERN GOVERNORATE'"
        If StStateTextBox.Text <> "SOUTHERN GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "BAHRAIN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "SOUTHERN GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            ' On a fresh run, the BAHRAIN section ends here with five rows written: one country
            ' and four states.
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' UAE
        CountryListTBLBindingSource.Filter = "ConCountry ='UNITED ARAB EMIRATES'"
        ' UNITED ARAB EMIRATES is compared exactly as written. A country row stored under any
        ' other spelling does not satisfy the check, and a second row with this spelling is added
        ' beside it.
        If ConCountryTextBox.Text <> "UNITED ARAB EMIRATES" Then
            CountryListTBLBindingSource.AddNew()
            CountryListTBLDataGridView.CurrentRow.Cells(1).Value = "UNITED ARAB EMIRATES"
            CountryListTBLDataGridView.CurrentRow.Cells(2).Value = "International"
            CountryListTBLDataGridView.CurrentRow.Cells(3).Value = "Dirhams"
            CountryListTBLDataGridView.CurrentRow.Cells(4).Value = "Fils"
            CountryListTBLDataGridView.CurrentRow.Cells(5).Value = "00"
            CountryListTBLDataGridView.CurrentRow.Cells(6).Value = "AED"
            CountryListTBLDataGridView.CurrentRow.Cells(7).Value = "VAT"
            Me.Validate()
            Me.CountryListTBLBindingSource.EndEdit()
            ' Same commit order as the first country block. The UAE country row is written before
            ' its seven states below.
            Me.CountryListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' STATE
        StateListTBLBindingSource.Filter = "StState ='ABU DHABI'"
        ' Seven UAE states follow, ABU DHABI through RAS AL KHAIMAH, each with its own filter,
        ' check and immediate write.
        If StStateTextBox.Text <> "ABU DHABI" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "UNITED ARAB EMIRATES"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "ABU DHABI"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            ' As with every state, this Update sends one insert only when the check above failed.
            ' On a repeat run where the row already matches, it is never reached.
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        StateListTBLBindingSource.Filter = "StState ='DUBAI'"
        If StStateTextBox.Text <> "DUBAI" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "UNITED ARAB EMIRATES"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "DUBAI"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        StateListTBLBindingSource.Filter = "StState ='SHARJAH'"
        If StStateTextBox.Text <> "SHARJAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "UNITED ARAB EMIRATES"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "SHARJAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' UMM AL QAIWAIN contains spaces, but it sits inside the quoted literal, so the filter
        ' treats the whole phrase as a single value.
        StateListTBLBindingSource.Filter = "StState ='UMM AL QAIWAIN'"
        If StStateTextBox.Text <> "UMM AL QAIWAIN" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "UNITED ARAB EMIRATES"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "UMM AL QAIWAIN"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        StateListTBLBindingSource.Filter = "StState ='FUJAIRAH'"
        If StStateTextBox.Text <> "FUJAIRAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "UNITED ARAB EMIRATES"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "FUJAIRAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        StateListTBLBindingSource.Filter = "StState ='AJMAN'"
        If StStateTextBox.Text <> "AJMAN" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "UNITED ARAB EMIRATES"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AJMAN"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' RAS AL KHAIMAH is the last UAE state. A fresh run has written eight UAE rows by the end
        ' of this block.
        StateListTBLBindingSource.Filter = "StState ='RAS AL KHAIMAH'"
        If StStateTextBox.Text <> "RAS AL KHAIMAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "UNITED ARAB EMIRATES"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "RAS AL KHAIMAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' SAUDI ARABIA
        CountryListTBLBindingSource.Filter = "ConCountry ='SAUDI ARABIA'"
        ' SAUDI ARABIA uses the same column layout as the earlier countries. Only the text in
        ' cells 1, 3, 4 and 6 differs.
        If ConCountryTextBox.Text <> "SAUDI ARABIA" Then
            CountryListTBLBindingSource.AddNew()
            CountryListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            CountryListTBLDataGridView.CurrentRow.Cells(2).Value = "International"
            CountryListTBLDataGridView.CurrentRow.Cells(3).Value = "Riyals"
            CountryListTBLDataGridView.CurrentRow.Cells(4).Value = "Halalah"
            CountryListTBLDataGridView.CurrentRow.Cells(5).Value = "00"
            CountryListTBLDataGridView.CurrentRow.Cells(6).Value = "SAR"
            CountryListTBLDataGridView.CurrentRow.Cells(7).Value = "VAT"
            Me.Validate()
            Me.CountryListTBLBindingSource.EndEdit()
            ' The SAUDI ARABIA country row is written here, before any of its thirteen states.
            Me.CountryListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' STATE
        StateListTBLBindingSource.Filter = "StState ='MAKKAH'"
        ' Thirteen SAUDI ARABIA states follow, MAKKAH through ARAR. Each is checked on its own, so
        ' if an earlier partial run stored, say, the first five, those five are skipped and only
        ' the remaining eight are added.
        If StStateTextBox.Text <> "MAKKAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MAKKAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='RIYADH'"
        If StStateTextBox.Text <> "RIYADH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "RIYADH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='DAMMAM'"
        If StStateTextBox.Text <> "DAMMAM" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "DAMMAM"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='ABHA'"
        If StStateTextBox.Text <> "ABHA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "ABHA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='JAZAN'"
        If StStateTextBox.Text <> "JAZAN" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "JAZAN"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' MADINAH is matched by exact name only. Its country text in cell 1 plays no part in the
        ' filter, so a state of the same name under another country would also satisfy this check.
        StateListTBLBindingSource.Filter = "StState ='MADINAH'"
        If StStateTextBox.Text <> "MADINAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MADINAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='BURAIDAH'"
        If StStateTextBox.Text <> "BURAIDAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "BURAIDAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='TABUK'"
        If StStateTextBox.Text <> "TABUK" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "TABUK"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='HAIL'"
        If StStateTextBox.Text <> "HAIL" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "HAIL"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='NAJRAN'"
        If StStateTextBox.Text <> "NAJRAN" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "NAJRAN"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='SAKAKA'"
        If StStateTextBox.Text <> "SAKAKA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "SAKAKA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='AL BAHA'"
        If StStateTextBox.Text <> "AL BAHA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL BAHA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' ARAR closes the Saudi list. On a fresh run, the Saudi section has written fourteen rows
        ' by this point.
        StateListTBLBindingSource.Filter = "StState ='ARAR'"
        If StStateTextBox.Text <> "ARAR" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "SAUDI ARABIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "ARAR"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' QATAR
        CountryListTBLBindingSource.Filter = "ConCountry ='QATAR'"
        ' QATAR's cell 6 holds a two-letter text, unlike the three-letter values of the other
        ' countries. It is stored as given.
        If ConCountryTextBox.Text <> "QATAR" Then
            CountryListTBLBindingSource.AddNew()
            CountryListTBLDataGridView.CurrentRow.Cells(1).Value = "QATAR"
            CountryListTBLDataGridView.CurrentRow.Cells(2).Value = "International"
            CountryListTBLDataGridView.CurrentRow.Cells(3).Value = "Riyals"
            CountryListTBLDataGridView.CurrentRow.Cells(4).Value = "Dirham"
            CountryListTBLDataGridView.CurrentRow.Cells(5).Value = "00"
            CountryListTBLDataGridView.CurrentRow.Cells(6).Value = "QR"
            CountryListTBLDataGridView.CurrentRow.Cells(7).Value = "VAT"
            Me.Validate()
            Me.CountryListTBLBindingSource.EndEdit()
            ' The QATAR country row is committed and written before its eight states.
            Me.CountryListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Eight QATAR states follow, AL SHAMAL through AL WAKRAH. These blocks have no separator
        ' comment but use the same pattern as the other state blocks.
        StateListTBLBindingSource.Filter = "StState ='AL SHAMAL'"
        If StStateTextBox.Text <> "AL SHAMAL" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "QATAR"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL SHAMAL"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='AL KHOR'"
        If StStateTextBox.Text <> "AL KHOR" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "QATAR"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL KHOR"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='AL SHAHANIYA'"
        If StStateTextBox.Text <> "AL SHAHANIYA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "QATAR"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL SHAHANIYA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='UM SALAL'"
        If StStateTextBox.Text <> "UM SALAL" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "QATAR"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "UM SALAL"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='AL DAAYEN'"
        If StStateTextBox.Text <> "AL DAAYEN" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "QATAR"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL DAAYEN"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' DOHA is checked like every other state. The check depends only on the StState text, not
        ' on the country written into cell 1.
        StateListTBLBindingSource.Filter = "StState ='DOHA'"
        If StStateTextBox.Text <> "DOHA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "QATAR"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "DOHA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='AL RAYYAN'"
        If StStateTextBox.Text <> "AL RAYYAN" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "QATAR"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL RAYYAN"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='AL WAKRAH'"
        If StStateTextBox.Text <> "AL WAKRAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "QATAR"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL WAKRAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' OMAN
        CountryListTBLBindingSource.Filter = "ConCountry ='OMAN'"
        ' OMAN's country block writes its own name, currency texts and code into cells 1 to 7.
        ' Cell 2 holds International, as for the other Gulf countries.
        If ConCountryTextBox.Text <> "OMAN" Then
            CountryListTBLBindingSource.AddNew()
            CountryListTBLDataGridView.CurrentRow.Cells(1).Value = "OMAN"
            CountryListTBLDataGridView.CurrentRow.Cells(2).Value = "International"
            CountryListTBLDataGridView.CurrentRow.Cells(3).Value = "Rials"
            CountryListTBLDataGridView.CurrentRow.Cells(4).Value = "Baisa"
            CountryListTBLDataGridView.CurrentRow.Cells(5).Value = "00"
            CountryListTBLDataGridView.CurrentRow.Cells(6).Value = "OMR"
            CountryListTBLDataGridView.CurrentRow.Cells(7).Value = "VAT"
            Me.Validate()
            Me.CountryListTBLBindingSource.EndEdit()
            Me.CountryListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        ' Eight OMAN states follow, AL DAKHILIYAH through MUSANDAM, each inserted only when its
        ' own check fails.
        StateListTBLBindingSource.Filter = "StState ='AL DAKHILIYAH'"
        If StStateTextBox.Text <> "AL DAKHILIYAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "OMAN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL DAKHILIYAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='AL BATINAH'"
        If StStateTextBox.Text <> "AL BATINAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "OMAN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL BATINAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='AL BURAIMI'"
        If StStateTextBox.Text <> "AL BURAIMI" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "OMAN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL BURAIMI"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='AL WUSTA'"
        If StStateTextBox.Text <> "AL WUSTA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "OMAN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL WUSTA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='ASH SHARQIYAH'"
        If StStateTextBox.Text <> "ASH SHARQIYAH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "OMAN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "ASH SHARQIYAH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='DHOFAR'"
        If StStateTextBox.Text <> "DHOFAR" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "OMAN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "DHOFAR"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='MUSCAT'"
        If StStateTextBox.Text <> "MUSCAT" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "OMAN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MUSCAT"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' MUSANDAM is the last OMAN state. On a fresh run, nine OMAN rows exist by the end of this
        ' block.
        StateListTBLBindingSource.Filter = "StState ='MUSANDAM'"
        If StStateTextBox.Text <> "MUSANDAM" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "OMAN"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MUSANDAM"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''   KUWAIT
        CountryListTBLBindingSource.Filter = "ConCountry ='KUWAIT'"
        ' KUWAIT stores the same cell 3, 4 and 5 texts as BAHRAIN; only its name and code differ.
        ' The check filters on ConCountry alone, so the shared currency values do not stop KUWAIT
        ' from being added.
        If ConCountryTextBox.Text <> "KUWAIT" Then
            CountryListTBLBindingSource.AddNew()
            CountryListTBLDataGridView.CurrentRow.Cells(1).Value = "KUWAIT"
            CountryListTBLDataGridView.CurrentRow.Cells(2).Value = "International"
            CountryListTBLDataGridView.CurrentRow.Cells(3).Value = "Dinars"
            CountryListTBLDataGridView.CurrentRow.Cells(4).Value = "Fils"
            CountryListTBLDataGridView.CurrentRow.Cells(5).Value = "000"
            CountryListTBLDataGridView.CurrentRow.Cells(6).Value = "KWD"
            CountryListTBLDataGridView.CurrentRow.Cells(7).Value = "VAT"
            Me.Validate()
            Me.CountryListTBLBindingSource.EndEdit()
            Me.CountryListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Six KUWAIT governorates follow. Each name includes the GOVERNORATE suffix, so the filter
        ' matches only rows that hold the full text with the suffix.
        StateListTBLBindingSource.Filter = "StState ='AHMADI GOVERNORATE'"
        If StStateTextBox.Text <> "AHMADI GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "KUWAIT"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AHMADI GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' AL ASIMAH GOVERNORATE and BAHRAIN's CAPITAL GOVERNORATE are different strings, so each
        ' gets its own row under its own country.
        StateListTBLBindingSource.Filter = "StState ='AL ASIMAH GOVERNORATE'"
        If StStateTextBox.Text <> "AL ASIMAH GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "KUWAIT"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "AL ASIMAH GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='FARWANIYA GOVERNORATE'"
        If StStateTextBox.Text <> "FARWANIYA GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "KUWAIT"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "FARWANIYA GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='HAWALLI GOVERNORATE'"
        If StStateTextBox.Text <> "HAWALLI GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "KUWAIT"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "HAWALLI GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='JAHRA GOVERNORATE'"
        If StStateTextBox.Text <> "JAHRA GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "KUWAIT"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "JAHRA GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' MUBARAK AL KABEER GOVERNORATE is the longest name in the list. Any width limit on the
        ' StState column in the database would have to accept it, or this insert throws and ends
        ' the pass.
        StateListTBLBindingSource.Filter = "StState ='MUBARAK AL KABEER GOVERNORATE'"
        If StStateTextBox.Text <> "MUBARAK AL KABEER GOVERNORATE" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "KUWAIT"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MUBARAK AL KABEER GOVERNORATE"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''   INDIA
        CountryListTBLBindingSource.Filter = "ConCountry ='INDIA'"
        ' INDIA is the only country whose cell 2 holds Asian instead of International and whose
        ' cell 7 holds GST instead of VAT. Both values are stored exactly as written.
        If ConCountryTextBox.Text <> "INDIA" Then
            CountryListTBLBindingSource.AddNew()
            CountryListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            CountryListTBLDataGridView.CurrentRow.Cells(2).Value = "Asian"
            CountryListTBLDataGridView.CurrentRow.Cells(3).Value = "Rupees"
            CountryListTBLDataGridView.CurrentRow.Cells(4).Value = "Paisa"
            CountryListTBLDataGridView.CurrentRow.Cells(5).Value = "00"
            CountryListTBLDataGridView.CurrentRow.Cells(6).Value = "INR"
            CountryListTBLDataGridView.CurrentRow.Cells(7).Value = "GST"
            Me.Validate()
            Me.CountryListTBLBindingSource.EndEdit()
            ' The INDIA country row is written before the thirty Indian states that follow.
            Me.CountryListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' Thirty INDIA states follow, ANDHRA PRADESH through UTTARANCHAL. They make up the longest
        ' run of inserts, so on an empty state table this section alone issues thirty Update
        ' calls.
        StateListTBLBindingSource.Filter = "StState ='ANDHRA PRADESH'"
        If StStateTextBox.Text <> "ANDHRA PRADESH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "ANDHRA PRADESH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='ARUNACHAL PRADESH'"
        If StStateTextBox.Text <> "ARUNACHAL PRADESH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "ARUNACHAL PRADESH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='ASSAM'"
        If StStateTextBox.Text <> "ASSAM" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "ASSAM"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='BIHAR'"
        If StStateTextBox.Text <> "BIHAR" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "BIHAR"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='KARNATAKA'"
        If StStateTextBox.Text <> "KARNATAKA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "KARNATAKA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='KERALA'"
        If StStateTextBox.Text <> "KERALA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "KERALA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='CHHATTISGARH'"
        If StStateTextBox.Text <> "CHHATTISGARH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "CHHATTISGARH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='UTTAR PRADESH'"
        If StStateTextBox.Text <> "UTTAR PRADESH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "UTTAR PRADESH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='GOA'"
        If StStateTextBox.Text <> "GOA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "GOA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='GUJARAT'"
        If StStateTextBox.Text <> "GUJARAT" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "GUJARAT"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' HARIYANA is matched exactly as spelled here. An existing row with a different spelling
        ' of the same region does not satisfy the check, so this spelling is added as a separate
        ' row.
        StateListTBLBindingSource.Filter = "StState ='HARIYANA'"
        If StStateTextBox.Text <> "HARIYANA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "HARIYANA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='HIMACHAL PRADESH'"
        If StStateTextBox.Text <> "HIMACHAL PRADESH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "HIMACHAL PRADESH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' JAMMU AND KASHMIR contains the word AND inside the quoted literal. Because it is within
        ' quotes, the filter parser reads it as part of the value, not as a logical operator.
        StateListTBLBindingSource.Filter = "StState ='JAMMU AND KASHMIR'"
        If StStateTextBox.Text <> "JAMMU AND KASHMIR" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "JAMMU AND KASHMIR"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='JHARKHAND'"
        If StStateTextBox.Text <> "JHARKHAND" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "JHARKHAND"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='WEST BENGAL'"
        If StStateTextBox.Text <> "WEST BENGAL" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "WEST BENGAL"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='MADHYA PRADESH'"
        If StStateTextBox.Text <> "MADHYA PRADESH" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MADHYA PRADESH"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='MAHARASHTRA'"
        If StStateTextBox.Text <> "MAHARASHTRA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MAHARASHTRA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='MANIPUR'"
        If StStateTextBox.Text <> "MANIPUR" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MANIPUR"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='MEGHALAYA'"
        If StStateTextBox.Text <> "MEGHALAYA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MEGHALAYA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='MIZORAM'"
        If StStateTextBox.Text <> "MIZORAM" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "MIZORAM"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='NAGALAND'"
        If StStateTextBox.Text <> "NAGALAND" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "NAGALAND"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' ORISSA, like every name in this handler, is compared character for character. Renaming a
        ' state here means an existing row with the old text no longer matches, and the new text
        ' is inserted alongside it.
        StateListTBLBindingSource.Filter = "StState ='ORISSA'"
        If StStateTextBox.Text <> "ORISSA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "ORISSA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='PUNJAB'"
        If StStateTextBox.Text <> "PUNJAB" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "PUNJAB"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' RAJASTAN follows the same exact-match rule. The stored row carries this spelling.
        StateListTBLBindingSource.Filter = "StState ='RAJASTAN'"
        If StStateTextBox.Text <> "RAJASTAN" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "RAJASTAN"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='SIKKIM'"
        If StStateTextBox.Text <> "SIKKIM" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "SIKKIM"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='TAMIL NADU'"
        If StStateTextBox.Text <> "TAMIL NADU" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "TAMIL NADU"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='TELANGANA'"
        If StStateTextBox.Text <> "TELANGANA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "TELANGANA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='TRIPURA'"
        If StStateTextBox.Text <> "TRIPURA" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "TRIPURA"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        ' UTTARAKHAND and the UTTARANCHAL block below are two different strings, so each check can
        ' insert independently. A fresh run therefore ends with both as separate INDIA states.
        StateListTBLBindingSource.Filter = "StState ='UTTARAKHAND'"
        If StStateTextBox.Text <> "UTTARAKHAND" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "UTTARAKHAND"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        StateListTBLBindingSource.Filter = "StState ='UTTARANCHAL'"
        If StStateTextBox.Text <> "UTTARANCHAL" Then
            StateListTBLBindingSource.AddNew()
            StateListTBLDataGridView.CurrentRow.Cells(1).Value = "INDIA"
            StateListTBLDataGridView.CurrentRow.Cells(2).Value = "UTTARANCHAL"
            Me.Validate()
            Me.StateListTBLBindingSource.EndEdit()
            ' This is the last write of the pass. A fresh run has now sent 83 inserts: seven
            ' countries and 76 states.
            Me.StateListTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If

        Finally
        ' Runs on both the normal and the failing path, so the button is re-enabled and the cursor
        ' reset even when an insert throws.
        UpdBtn.Enabled = True
        Me.Cursor = Cursors.Default
        End Try

        ' Reached only when every block ran without an exception. The message is the same whether
        ' 83 rows were inserted or none, as on a repeat run where every check already matched.
        MsgBox("Country List Imported")
        ' The form closes right after the message, so the filters left on both binding sources are
        ' never cleared or reused.
        Me.Close()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub
End Class
