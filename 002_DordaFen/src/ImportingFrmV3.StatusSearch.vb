' Loads and filters transaction records for one party and branch by voucher type and by import
' status, and shows the result in the transaction grid. StatusWiseSearch reads the voucher type
' from ComboBox1, the party from PartyMain on MainTransaction2, the branch from branchlbl on
' MdiMainFrm and the connection text from DTConText on Form1. The two radio buttons choose between
' records whose status is not 'Imported' and records whose status is 'Imported'. Each radio
' button's CheckedChanged handler reruns the search, so switching the choice refreshes the grid at
' once. Every path sets the connection string, fills TransactionSingleTBL through the table
' adapter, sets the binding source filter and then shows the grid.
Namespace Global.DordaFen
Partial Public Class ImportingFrmV3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Eight independent If blocks compare ComboBox1.Text with eight literal voucher names, and at
    ''' most one of them can match a given text. A full comparison is used, so "Sales Order" matches
    ''' only its own block and never the "Sales" block. If the text matches none of the names, or
    ''' MainTransaction2 is hidden, nothing is loaded, filtered or shown, and the grid keeps its
    ''' previous rows and visibility.
    ''' </summary>
    Private Sub StatusWiseSearch()


        If ComboBox1.Text = "Delivery Note" Then
            ' The party value comes from PartyMain on MainTransaction2, so the search runs only
            ' while that form is visible.
            If MainTransaction2.Visible = True Then
                ' RadioButton1 selects records that are not yet imported. Its block calls the
                ' adapter method whose name ends in NoteEqual and pairs it with a filter that uses
                ' <> on MSProcessStatus.
                If RadioButton1.Checked = True Then
                    ' The connection string is set from Form1's DTConText before every fill, so
                    ' the query goes to whatever database that text names at the moment of the
                    ' search.
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' The arguments are, in order, the voucher type literal, the party text, the
                    ' branch text and the status literal "Imported". The fill writes into the
                    ' shared TransactionSingleTBL table that the binding source and grid read.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    ' The binding source filter then narrows the rows shown to the same party,
                    ' branch and voucher type, with a status other than 'Imported'. Single quotes
                    ' in the party and branch are doubled so they stay inside the quoted literals
                    ' of the filter expression. For example, party A'B and branch Main give:
                    ' MSParyt = 'A''B'and MSProcessStatus <>'Imported'and MSVoucherType ='Delivery
                    ' Note'and MSBranch ='Main'.
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus <>'Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    ' The grid is made visible only after the fill and filter, so it never shows
                    ' before rows are loaded for the chosen status.
                    TransactionSingleTBLDataGridView.Visible = True
                End If
                ' RadioButton2 selects records that are already imported. Checked is tested
                ' separately for each button, so if both were checked this block would run second
                ' and its fill and filter would replace those from RadioButton1.
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    ' This filter is the same as the one in the RadioButton1 block except that it
                    ' uses = instead of <> on MSProcessStatus, so it keeps only rows whose status
                    ' equals 'Imported'.
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        ' Same steps as the Delivery Note block, with "Quotation" passed to the fill and used in
        ' the MSVoucherType test of the filter.
        If ComboBox1.Text = "Quotation" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus <>'Imported'and MSVoucherType ='Quotation'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Quotation'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If


        ' Same steps for "Proforma Invoice". The voucher name must match the one in the filter
        ' literal, or the filter would hide every filled row.
        If ComboBox1.Text = "Proforma Invoice" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(Me.DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus <>'Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        ' Same steps for "Sales Order". This block is separate from the "Sales" block further
        ' down, and the full comparison keeps the two apart.
        If ComboBox1.Text = "Sales Order" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus <>'Imported'and MSVoucherType ='Sales Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        ' Same steps for "Receipt Note", again with the two status branches chosen by the radio
        ' buttons.
        If ComboBox1.Text = "Receipt Note" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus <>'Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        ' Same steps for "Purchase Order". Here too the party comes from MainTransaction2 and the
        ' branch from MdiMainFrm.
        If ComboBox1.Text = "Purchase Order" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus <>'Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        ' Same steps for "Sales". Only an exact "Sales" reaches this block, so "Sales Order"
        ' records are excluded both by the fill argument and by the MSVoucherType test in the
        ' filter.
        If ComboBox1.Text = "Sales" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus <>'Imported'and MSVoucherType ='Sales'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        ' Same steps for "Job Card", the last of the eight voucher types handled here.
        If ComboBox1.Text = "Job Card" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatusNoteEqual(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus <>'Imported'and MSVoucherType ='Job Card'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Job Card'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If


    End Sub


    ''' <summary>
    ''' CheckedChanged is raised both when RadioButton1 becomes checked and when it becomes
    ''' unchecked, so this handler reruns the whole search in both cases. When the button is
    ''' unchecked, its own block is skipped and only a checked button's block runs.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        StatusWiseSearch()
    End Sub

    ''' <summary>
    ''' Reruns the search when RadioButton2 changes. Together with the RadioButton1 handler,
    ''' toggling between the two buttons can start the search once for each button whose state
    ''' changed, and the last run decides the rows shown.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        StatusWiseSearch()
    End Sub


End Class
End Namespace
