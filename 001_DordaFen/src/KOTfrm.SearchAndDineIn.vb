' Lets the KOT form look up earlier vouchers for the party shown on MainTransaction2, and lays out
' dine-in tables as clickable buttons. The search handler turns the voucher type in ComboBox1 and
' the checked radio button into one of two table-adapter fill queries. It then sets a matching
' filter on the binding source so the grid shows only those rows. The dine-in handler loads Dine
' In orders for the selected branch, narrows them to one floor and tints the grid rows by status,
' then calls Dineinflow to rebuild FlowLayoutPanel1 with one button per grid row. Every database
' call first copies its connection string from Form1.DTConText, so that box must hold a usable
' connection string before either button is clicked.
Imports System.Data.SqlClient

Partial Public Class KOTfrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads TransactionSingleTBL rows for the current party and branch, narrowed by voucher type
    ''' (ComboBox1) and process status (RadioButton1 to RadioButton4), and shows them in
    ''' TransactionSingleTBLDataGridView.
    ''' </summary>
    Private Sub searchbtn_Click(sender As System.Object, e As System.EventArgs) Handles searchbtn.Click
        ' An empty voucher type stops the search at once. The message goes through the shared
        ' MsgForm, which is set TopMost so it stays above this form.
        If ComboBox1.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Select A Voucher."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        ' Each voucher type has its own block with the same shape. RadioButton1 means "Non
        ' Imported", RadioButton2 "Imported", RadioButton3 any status, and RadioButton4 "Partially
        ' Imported". The type literal appears twice in each block, once in the query and once in
        ' the filter, so both must change together.
        If ComboBox1.Text = "Delivery Note" Then
            ' The party name is read from MainTransaction2.PartyMain. When that form is hidden the
            ' whole block is skipped, so the click does nothing and shows no message.
            If MainTransaction2.Visible = True Then
                ' Each radio button has its own separate If, not an ElseIf. If no button is
                ' checked, nothing is loaded and the grid's visibility is left as it was.
                If RadioButton1.Checked = True Then
                    ' The connection string is copied from Form1 right before each fill, so a
                    ' change made on Form1 is picked up on the next search.
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' The four-argument query filters on voucher type, party, branch and process
                    ' status. The status literal must match the text stored in the database
                    ' exactly, including the space.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Non Imported")
                    ' The binding-source filter repeats the fill conditions as a DataView
                    ' expression. With party P1 and branch B1 it reads: MSParyt = 'P1'and
                    ' MSProcessStatus ='Non Imported'and MSVoucherType ='Delivery Note'and
                    ' MSBranch ='B1'. The column name MSParyt is spelled as it is in the table.
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Non Imported" & "'" & "and MSVoucherType ='" & "Delivery Note" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    ' The grid is made visible only after a fill has run, so it stays hidden until
                    ' a search matches a voucher type and a checked radio button.
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                ' RadioButton2 runs the same query with status "Imported".
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Imported" & "'" & "and MSVoucherType ='" & "Delivery Note" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                ' RadioButton3 applies no status condition. It uses the three-argument query, and
                ' its filter has no MSProcessStatus clause, so rows with any status for the party
                ' and branch are shown.
                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' This query takes voucher type, party and branch only. Adding a status here
                    ' would need the four-argument query used in the other branches.
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, BranchCombo.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSVoucherType ='" & "Delivery Note" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                ' RadioButton4 runs the four-argument query with status "Partially Imported".
                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Partially Imported" & "'" & "and MSVoucherType ='" & "Delivery Note" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
            End If
        End If
        ' Same four radio-button cases as above, with voucher type "Quotation" in both the query
        ' and the filter.
        If ComboBox1.Text = "Quotation" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Non Imported" & "'" & "and MSVoucherType ='" & "Quotation" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Imported" & "'" & "and MSVoucherType ='" & "Quotation" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, BranchCombo.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSVoucherType ='" & "Quotation" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Partially Imported" & "'" & "and MSVoucherType ='" & "Quotation" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
            End If
        End If
        ' Same pattern for "Sales Order". ComboBox1 is compared with = here, so "Sales Order" does
        ' not also match the later "Sales" block.
        If ComboBox1.Text = "Sales Order" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Non Imported" & "'" & "and MSVoucherType ='" & "Sales Order" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Imported" & "'" & "and MSVoucherType ='" & "Sales Order" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, BranchCombo.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSVoucherType ='" & "Sales Order" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Partially Imported" & "'" & "and MSVoucherType ='" & "Sales Order" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
            End If
        End If
        ' Same pattern for "Receipt Note".
        If ComboBox1.Text = "Receipt Note" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Non Imported" & "'" & "and MSVoucherType ='" & "Receipt Note" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Imported" & "'" & "and MSVoucherType ='" & "Receipt Note" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, BranchCombo.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSVoucherType ='" & "Receipt Note" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Partially Imported" & "'" & "and MSVoucherType ='" & "Receipt Note" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
            End If
        End If
        ' Same pattern for "Purchase Order".
        If ComboBox1.Text = "Purchase Order" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Non Imported" & "'" & "and MSVoucherType ='" & "Purchase Order" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Imported" & "'" & "and MSVoucherType ='" & "Purchase Order" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, BranchCombo.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSVoucherType ='" & "Purchase Order" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Partially Imported" & "'" & "and MSVoucherType ='" & "Purchase Order" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
            End If
        End If
        ' Same pattern for "Sales". Only an exact match of the whole ComboBox1 text enters this
        ' block.
        If ComboBox1.Text = "Sales" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Non Imported" & "'" & "and MSVoucherType ='" & "Sales" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Imported" & "'" & "and MSVoucherType ='" & "Sales" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, BranchCombo.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSVoucherType ='" & "Sales" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Partially Imported" & "'" & "and MSVoucherType ='" & "Sales" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
            End If
        End If
        ' Last voucher type, "Job Card". Any other non-empty ComboBox1 text matches none of the
        ' seven blocks, so the click changes nothing and shows no message.
        If ComboBox1.Text = "Job Card" Then
            If MainTransaction2.Visible = True Then
                If RadioButton1.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Non Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Non Imported" & "'" & "and MSVoucherType ='" & "Job Card" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton2.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Imported" & "'" & "and MSVoucherType ='" & "Job Card" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton3.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, BranchCombo.Text)
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSVoucherType ='" & "Job Card" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
                If RadioButton4.Checked = True Then
                    Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, BranchCombo.Text, "Partially Imported")
                    Me.TransactionSingleTBLBindingSource.Filter = "MSParyt = '" & MainTransaction2.PartyMain.Text & "'" & "and MSProcessStatus ='" & "Partially Imported" & "'" & "and MSVoucherType ='" & "Job Card" & "'" & "and MSBranch ='" & BranchCombo.Text & "'"
                    Me.TransactionSingleTBLDataGridView.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Switches the order view to Dine In. It loads the branch's dine-in orders, shows those on the
    ''' chosen floor, marks this button as the active one, colours the grid rows and rebuilds the
    ''' table buttons.
    ''' </summary>
    Private Sub dineinbtn_Click(sender As System.Object, e As System.EventArgs) Handles dineinbtn.Click
        ' With no floor chosen the view falls back to "Ground Floor", so the filter below never
        ' compares OrderFloor with an empty string.
        If OrderFloorCmb.Text = "" Then
            OrderFloorCmb.Text = "Ground Floor"
        End If
        ' The heading copies the button's own caption, so renaming the button also changes the
        ' heading.
        SelectionTittle.Text = dineinbtn.Text
        Me.OrderMgmtTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads OrderMgmt rows for the selected branch with order type "Dine In". The floor is not
        ' part of the query; it is applied only through the binding-source filter on the next
        ' line.
        Me.OrderMgmtTableAdapter.OrderBranchOrderType(Me.DordaFenDBDataSet.OrderMgmt, BranchCombo.Text, "Dine In")
        ' Example: with floor Ground Floor the filter is OrderFloor = 'Ground Floor', so orders on
        ' other floors stay in the table but drop out of the bound view.
        Me.OrderMgmtBindingSource.Filter = "OrderFloor = '" & OrderFloorCmb.Text & "'"
        Me.OrderMgmtDataGridView.Visible = True
        Panel6.Visible = True
        ' Olive marks the active mode button and the other four are reset to Teal. Any new mode
        ' button needs to be reset here too, or it keeps a stale highlight.
        dineinbtn.BackColor = Color.Olive
        takeawaybtn.BackColor = Color.Teal
        deliverybtn.BackColor = Color.Teal
        PrintBtn.BackColor = Color.Teal
        SplitDineIn.BackColor = Color.Teal
        Panel16.Visible = True
        ' Reads the status from column index 3 by position. Rows whose status is exactly "Serving"
        ' turn pink, and every other value, including an empty one, turns light gray.
        For row = 0 To OrderMgmtDataGridView.RowCount - 1
            If OrderMgmtDataGridView.Rows(row).Cells(3).Value = "Serving" Then
                OrderMgmtDataGridView.Rows(row).DefaultCellStyle.BackColor = Color.Pink
                Continue For
            Else
                OrderMgmtDataGridView.Rows(row).DefaultCellStyle.BackColor = Color.LightGray
            End If
        Next
        ' Runs last because Dineinflow builds its buttons from the grid rows, which only reflect
        ' the new fill and floor filter once the steps above have run.
        Dineinflow()
    End Sub
    ''' <summary>
    ''' Rebuilds FlowLayoutPanel1 so that it holds one button per row in OrderMgmtDataGridView. Each
    ''' button shows the table number, plus the customer name when there is one, and is coloured by
    ''' the row's status. The function has no Return statement, and its caller ignores the result.
    ''' </summary>
    Public Function Dineinflow() As String
        ' Walks the panel's controls from the last index down to 0, because RemoveAt shifts every
        ' later control down one place. A forward loop would skip the control right after each
        ' removal.
        For i = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            ' Only a control whose Text equals this exact literal survives the rebuild. Every
            ' other control is removed and disposed.
            If FlowLayoutPanel1.Controls(i).Text <> "5ldkjf sadjflsdaj flkdsaj flkjasd kflj sda jflksdj fsdl jsdlkfjklsd fj" Then
                ' The control and its font are captured before removal so both can still be
                ' disposed once the control has left the collection.
                Dim oldCtl As Control = FlowLayoutPanel1.Controls(i)
                Dim oldFont As Font = oldCtl.Font
                FlowLayoutPanel1.Controls.RemoveAt(i)
                ' Disposing frees the removed button's window handle. Dropping it from the
                ' collection alone would leave that handle in use on every rebuild.
                oldCtl.Dispose()
                ' Each button built below gets its own new Font, so that font is disposed with it.
                ' A font that is the same object as the panel's own font is kept, because the
                ' panel is still using it.
                If oldFont IsNot FlowLayoutPanel1.Font Then oldFont.Dispose()
            End If
        Next
        ' Uses the grid's RowCount, so the buttons follow the rows the grid currently holds after
        ' the floor filter.
        For RowNum As Integer = 0 To OrderMgmtDataGridView.RowCount - 1 Step 1
            Dim btn_First As New Button
            Dim btnObject As Button
            Dim tableNo As String = ""
            ' Column 0 holds the table number. A DBNull or missing value leaves tableNo as an
            ' empty string rather than failing on ToString.
            If Not IsDBNull(OrderMgmtDataGridView.Rows(RowNum).Cells(0).Value) AndAlso OrderMgmtDataGridView.Rows(RowNum).Cells(0).Value IsNot Nothing Then
                tableNo = OrderMgmtDataGridView.Rows(RowNum).Cells(0).Value.ToString()
            End If
            Dim CustNa As String = ""
            ' Column 1 holds the customer name, checked for DBNull and Nothing in the same way,
            ' and defaulting to an empty string.
            If Not IsDBNull(OrderMgmtDataGridView.Rows(RowNum).Cells(1).Value) Then
                If OrderMgmtDataGridView.Rows(RowNum).Cells(1).Value IsNot Nothing Then
                    CustNa = OrderMgmtDataGridView.Rows(RowNum).Cells(1).Value.ToString()
                End If
            End If

            ' A name that is blank after trimming is left out. Example: table T5 with customer
            ' Guest gives "T5 ", a line break, then "(Guest)"; with no customer it gives just
            ' "T5".
            If CustNa.Trim() <> "" Then
                btn_First.Text = tableNo & " " & vbCrLf & "(" & CustNa & ")"
            Else
                btn_First.Text = tableNo
            End If

            ' The button's Name is the bare table number without the customer name. Rows with an
            ' empty or repeated table number therefore give buttons with the same Name.
            btn_First.Name = tableNo
            ' A fixed 125 by 85 size keeps the flow layout in an even grid. Text sits at the
            ' bottom and the image at the top, so the two-line caption does not cover the icon.
            btn_First.Size = New System.Drawing.Size(125, 85)
            btn_First.TextAlign = ContentAlignment.BottomCenter
            btn_First.ImageAlign = ContentAlignment.TopCenter
            btn_First.FlatStyle = Windows.Forms.FlatStyle.Flat
            ' A new Font is created for every button. This is why the removal loop above disposes
            ' each old button's font.
            btn_First.Font = New System.Drawing.Font("Segoe UI", 10, System.Drawing.FontStyle.Bold)
            btn_First.ForeColor = Color.White
            Dim Stats As String = ""

            ' Column 3 holds the status, read with the same DBNull and Nothing guards, so a
            ' missing status counts as not serving.
            If Not IsDBNull(OrderMgmtDataGridView.Rows(RowNum).Cells(3).Value) Then
                If OrderMgmtDataGridView.Rows(RowNum).Cells(3).Value IsNot Nothing Then
                    Stats = OrderMgmtDataGridView.Rows(RowNum).Cells(3).Value
                End If
            End If

            ' Only the exact status "Serving" gives a dark red button with the image taken from
            ' TableServeingBtn.
            If Stats = "Serving" Then
                btn_First.BackColor = Color.DarkRed
                btn_First.Image = Me.TableServeingBtn.Image

            Else
                ' Every other status, including an empty one, gives a dark green button with the
                ' image taken from TableEmptyBtn.
                btn_First.BackColor = Color.DarkGreen
                btn_First.Image = Me.TableEmptyBtn.Image

            End If

            btnObject = Nothing
            ' Buttons are added in grid-row order, so the panel order follows the grid's current
            ' sort after the controls kept by the removal loop.
            FlowLayoutPanel1.Controls.Add(btn_First)
            ' All table buttons share the BtnItm_Click handler, so the handler can only tell them
            ' apart by the sender's Name or Text.
            AddHandler btn_First.Click, AddressOf BtnItm_Click
        Next
    End Function

End Class
