' Runs the voucher search for the importing form. When the search button is clicked, the voucher
' type chosen in ComboBox1, the party on MainTransaction2 and the branch label on MdiMainFrm
' decide which TransactionSingleTBL rows are loaded into the form's DordaFenDBDataSet. Each of the
' eight voucher-type sections repeats the same four radio-button options: a process status of Non
' Imported, Imported or Partially Imported, or no status at all. For the chosen option, the table
' adapter is pointed at the connection text held on Form1 and filled through a parameterised
' query. The binding source then gets a matching row filter and the grid is shown. The adapter,
' dataset, binding source and grid are shared form members, so each completed search overwrites
' the filter the previous one set.
Imports System.Data.OleDb

Partial Public Class ImportingFrm
    Inherits Form

    ''' <summary>
    ''' Returns nothing; its result is the state it leaves behind: the table contents, the
    ''' binding-source filter and the grid's visibility. Data is loaded only when a voucher type is
    ''' picked, MainTransaction2 is visible and one of the four radio buttons is checked. Any other
    ''' combination passes through the handler without changing the data.
    ''' </summary>
    Private Sub searchbtn_Click(sender As Object, e As EventArgs) Handles searchbtn.Click
        ' An empty voucher type is the only case that produces a message. The handler exits before
        ' touching the adapter, so the grid keeps whatever the last search left.
        If ComboBox1.Text = "" Then
            MsgBox("Please Select A Voucher.")
            Exit Sub
        End If
        ' Voucher sections are separate If blocks rather than ElseIf, but each compares the whole
        ' combo text with a different literal, so at most one section runs per click. Text
        ' matching none of the eight literals, such as a typed value, falls through all of them
        ' with no message and no data change.
        If ComboBox1.Text = "Delivery Note" Then
            ' The party value is read from MainTransaction2.PartyMain, so the search is gated on
            ' that form being visible. When it is hidden the click does nothing, shows no message,
            ' and the previous results stay on screen.
            If MainTransaction2.Visible = True Then
                ' RadioButton1 selects rows whose process status is Non Imported.
                If RadioButton1.Checked = True Then
                    ' The connection string is reassigned from Form1.DTConText before every fill,
                    ' so the adapter queries whatever connection text that field holds at click
                    ' time. A change to that field takes effect on the next search.
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Arguments go in the order table, voucher type, party, branch, status. For
                    ' example, with party X and branch B, picking Delivery Note and RadioButton1
                    ' calls the fill with Delivery Note, X, B and Non Imported. The filter then
                    ' admits only rows carrying those same four values.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                    ' The filter applies the same party, status, type and branch criteria to the
                    ' bound view, so the grid shows only matching rows whatever else the table
                    ' holds. The party and branch values go into the expression as single-quoted
                    ' literals, their apostrophes doubled.
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    ' The grid is made visible only after both the fill and the filter are set,
                    ' and nothing here hides it. A search that matches no rows therefore still
                    ' shows the grid, empty.
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                ' RadioButton2 selects Imported. The radio buttons are tested with separate If
                ' blocks, so if more than one were checked at once, each matching block would run
                ' in turn. The last one's fill and filter would be what remains.
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    ' The filter uses =, so status values match only in full: Imported does not
                    ' match Partially Imported or Non Imported, even though the words overlap.
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                ' RadioButton3 drops the status criterion. It uses the three-parameter fill, so
                ' rows of any process status for this type, party and branch are loaded.
                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                    ' This filter has no MSProcessStatus term, matching the fill above. Adding a
                    ' status term here without changing the fill would hide part of what the query
                    ' returned.
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSVoucherType ='Delivery Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                ' RadioButton4 selects Partially Imported. If none of the four buttons is checked,
                ' none of these blocks runs and the handler ends without a message or any data
                ' change.
                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' The Partially Imported fill uses the same five-parameter query as
                    ' RadioButton1 and RadioButton2; only the status argument changes.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        '--Quatation
        If ComboBox1.Text = "Quotation" Then
            ' The Quotation section repeats the Delivery Note logic and differs only in the
            ' voucher-type literal. That literal appears twice per option, once as a fill argument
            ' and once inside the filter string. Both copies must change together, or the filter
            ' will hide every row the fill loaded.
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                    ' The doubling of apostrophes applies only to the filter string; the fill
                    ' receives the raw text as a query parameter. A party entered as X'Y is passed
                    ' to the fill as X'Y and appears in the filter as 'X''Y', which the filter
                    ' parser reads back as X'Y.
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Quotation'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Quotation'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' As in every RadioButton3 branch, the Quotation fill here takes four
                    ' arguments and no status.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSVoucherType ='Quotation'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Quotation'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        '--Proforma Invoice
        If ComboBox1.Text = "Proforma Invoice" Then
            ' Proforma Invoice follows the same four-option pattern. The space in its literal
            ' stays inside the quoted filter value and is compared as part of the string.
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                    ' The filter is assigned after the fill, so the bound view applies it to the
                    ' rows just loaded.
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSVoucherType ='Proforma Invoice'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Proforma Invoice", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Proforma Invoice'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        '--Sales Order
        If ComboBox1.Text = "Sales Order" Then
            ' Sales Order section, same pattern. Its literal differs from the later Sales literal
            ' only by a trailing word. Because both the combo test and the filter compare whole
            ' values, choosing Sales Order never shows Sales vouchers, and Sales never shows Sales
            ' Order vouchers.
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                    ' Worked example: with Sales Order, RadioButton1, party X and branch B, this
                    ' expression requires MSParyt X, status Non Imported, voucher type Sales Order
                    ' and branch B. A row is shown only when all four columns hold those values.
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Sales Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSVoucherType ='Sales Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Sales Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If


        '--Receipt Note
        If ComboBox1.Text = "Receipt Note" Then
            ' Receipt Note section, same four options against the Receipt Note literal. As in
            ' every section, the party value comes from the same PartyMain field.
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Each branch sets the connection string, fills, filters and shows the grid,
                    ' in that order. The connection string is set first so that the fill runs
                    ' against the connection text current at the click.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Receipt Note, all statuses: the fill and filter both leave out the status.
                    ' Non Imported, Imported and Partially Imported rows, and rows with any other
                    ' stored status, appear together.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSVoucherType ='Receipt Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        '--Purchase Order
        If ComboBox1.Text = "Purchase Order" Then
            ' Purchase Order section, identical structure. Adding another voucher type means
            ' copying a whole section, including the visibility check and all four radio-button
            ' branches. ComboBox1 must also be able to produce the exact text the new If tests
            ' for.
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                ' Purchase Order with RadioButton3 loads every status for the chosen party and
                ' branch.
                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSVoucherType ='Purchase Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        '--Sales
        If ComboBox1.Text = "Sales" Then
            ' Sales section. The value sent to the query and the filter is the literal written in
            ' each branch, not ComboBox1.Text itself. The combo entry only has to match this
            ' section's If test, while the literals must match the stored MSVoucherType values.
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Sales'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSVoucherType ='Sales'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' The Partially Imported status is passed as the last argument of the
                    ' five-parameter fill and repeated in the filter. The two must stay spelled
                    ' the same.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Sales'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

        '--Job Card
        If ComboBox1.Text = "Job Card" Then
            ' Job Card is the last section, and the handler ends after it. The outcome of a click
            ' is therefore whatever the one matching section, if any, set.
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Job Card'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Imported'and MSVoucherType ='Job Card'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSVoucherType ='Job Card'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    TransactionSingleTBLDataGridView.Visible = True
                End If

                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Job Card with RadioButton4 loads and shows only Partially Imported rows for
                    ' this party and branch.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text.Replace("'", "''") & "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Job Card'and MSBranch ='" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
                    ' Showing the grid is the final step of each branch, and nothing after the
                    ' sections resets or hides it.
                    TransactionSingleTBLDataGridView.Visible = True
                End If

            End If
        End If

    End Sub

End Class
