' Lists a party's vouchers of one chosen type in the form's grid, for the branch shown on the main
' MDI form. Each click handler follows the same path. It checks that the transaction panel is
' visible, then reads which status radio button is checked. It points the table adapter at the
' connection string currently typed in Form1, fills the shared TransactionSingleTBL table, and
' then sets a BindingSource filter on the same values. The handlers differ only in the
' voucher-type literal they pass, and all of them share one data set, adapter, binding source and
' grid, so the latest click replaces what is shown.
Partial Public Class OrderProcessingFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows Delivery Note vouchers for the party in MainTransaction2.PartyMain and the branch in
    ''' MdiMainFrm.branchlbl. The four radio buttons pick the status: 1 is "Non Imported", 2 is
    ''' "Imported", 3 is any status and 4 is "Partially Imported".
    ''' </summary>
    Private Sub DeliveryNoteBtn_Click(sender As Object, e As EventArgs) Handles DeliveryNoteBtn.Click
        ' When the panel is hidden the click does nothing, and the grid keeps whatever it last
        ' showed.
        If MainTransaction2.Visible = True Then
            ' The four status checks are separate Ifs, not ElseIf. If several buttons read as
            ' checked, each matching block would run in turn, and the last one would decide the
            ' rows and the filter that remain.
            If RadioButton1.Checked = True Then
                ' The connection string is copied from Form1's text box just before every fill. An
                ' edit to that box therefore takes effect on the next click without reopening this
                ' form.
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' The arguments go in this order: target table, voucher type, party text, branch
                ' text, status. The party and branch are passed as raw control text, with no
                ' trimming.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                ' The filter uses DataColumn expression syntax, so a quote inside the party name
                ' is doubled to keep the literal closed. For example, a party typed as A'B becomes
                ' MSParyt = 'A''B'. The filter repeats the fill's criteria, so the grid shows only
                ' matching rows even if the table held others.
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                ' The grid is only made visible here, after data is loaded. Until a button is
                ' clicked with a status selected, it stays in whatever visibility it had before.
                TransactionSingleTBLDataGridView.Visible = True
            End If
            ' This block is the same as the one above except that the status literal is
            ' "Imported". Equality in the filter means "Partially Imported" rows are not included.
            If RadioButton2.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            ' Any-status case: it calls the three-argument fill overload, which takes no status
            ' value.
            If RadioButton3.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                ' The filter leaves out MSProcessStatus as well, so rows of every status for this
                ' party, type and branch stay visible.
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSVoucherType ='Delivery Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            ' Partially imported case, with the same fill-then-filter order as the other blocks.
            If RadioButton4.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Delivery Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                ' The status literal must match the stored text exactly, including the space and
                ' capitals, for rows to pass this filter.
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Delivery Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler repeats the Delivery Note flow with the voucher type "Quotation". The status
    ''' mapping per radio button is unchanged.
    ''' </summary>
    Private Sub ImpQotBtn_Click(sender As Object, e As EventArgs) Handles ImpQotBtn.Click
        ' Without the visible panel, no adapter call is made and the connection string is left as
        ' it was.
        If MainTransaction2.Visible = True Then
            If RadioButton1.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                ' Only the voucher-type literal differs from the Delivery Note filters. It must be
                ' kept in step with the literal passed to the fill two lines above, or the filter
                ' would hide the rows just loaded.
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Quotation'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton2.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Imported quotations are loaded through the four-argument fill with the status
                ' "Imported".
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Imported'and MSVoucherType ='Quotation'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton3.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Any-status quotations: the status parameter is dropped from both the fill and
                ' the filter.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSVoucherType ='Quotation'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton4.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Partially imported quotations.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Quotation", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Quotation'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler repeats the same flow for the voucher type "Sales Order".
    ''' </summary>
    Private Sub SalesOrderBtn_Click(sender As Object, e As EventArgs) Handles SalesOrderBtn.Click
        If MainTransaction2.Visible = True Then
            If RadioButton1.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                ' The filter keeps the rows loaded by the fill above. After a reload it drops any
                ' rows left in the shared table from an earlier click on another type or party.
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Sales Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton2.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton3.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Any-status sales orders go through the overload without a status parameter.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSVoucherType ='Sales Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton4.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Partially imported sales orders.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Sales Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler repeats the same flow for the voucher type "Job Card". The literal includes a
    ''' space, which must match the stored value.
    ''' </summary>
    Private Sub JobcardBtn_Click(sender As Object, e As EventArgs) Handles JobcardBtn.Click
        If MainTransaction2.Visible = True Then
            If RadioButton1.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Non-imported job cards for the current party and branch.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Job Card'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton2.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Imported job cards.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Imported'and MSVoucherType ='Job Card'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton3.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Any-status job cards. The filter on the following line also drops the status
                ' condition.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSVoucherType ='Job Card'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton4.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Partially imported job cards.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Job Card", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Job Card'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler repeats the same flow for the voucher type "Receipt Note", with the same
    ''' radio-button-to-status mapping.
    ''' </summary>
    Private Sub ReceiptNoteBtn_Click(sender As Object, e As EventArgs) Handles ReceiptNoteBtn.Click
        If MainTransaction2.Visible = True Then
            If RadioButton1.Checked = True Then
                ' The connection string is set again in each block because every block may be the
                ' only one that runs on this click.
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton2.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Imported receipt notes.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton3.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Any-status receipt notes.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSVoucherType ='Receipt Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton4.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Partially imported receipt notes.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Receipt Note", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Receipt Note'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler repeats the same flow for the voucher type "Purchase Order".
    ''' </summary>
    Private Sub PurchaseOrderBtn_Click(sender As Object, e As EventArgs) Handles PurchaseOrderBtn.Click
        If MainTransaction2.Visible = True Then
            If RadioButton1.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                ' As in every filter here, the branch text is inserted without the quote doubling
                ' applied to the party name.
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton2.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton3.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Any-status purchase orders.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSVoucherType ='Purchase Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton4.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Partially imported purchase orders.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Purchase Order", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Purchase Order'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler repeats the same flow for the voucher type "Sales". Both the fill and the
    ''' filter compare the whole value, so "Sales" does not match rows whose type is "Sales Order".
    ''' </summary>
    Private Sub SalesBtn_Click(sender As Object, e As EventArgs) Handles SalesBtn.Click
        If MainTransaction2.Visible = True Then
            If RadioButton1.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Non Imported")
                ' Worked case: with party A'B and the first radio button checked, this builds
                ' MSParyt = 'A''B'and MSProcessStatus ='Non Imported'and MSVoucherType ='Sales'and
                ' MSBranch = followed by the quoted branch text.
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Non Imported'and MSVoucherType ='Sales'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton2.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Imported'and MSVoucherType ='Sales'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton3.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Any-status sales vouchers.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text)
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSVoucherType ='Sales'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                TransactionSingleTBLDataGridView.Visible = True
            End If
            If RadioButton4.Checked = True Then
                Me.TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' Partially imported sales vouchers.
                Me.TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(Me.DordaFenDBDataSet.TransactionSingleTBL, "Sales", MainTransaction2.PartyMain.Text, MdiMainFrm.branchlbl.Text, "Partially Imported")
                TransactionSingleTBLBindingSource.Filter = "MSParyt = '" + MainTransaction2.PartyMain.Text.Replace("'", "''") + "'and MSProcessStatus ='Partially Imported'and MSVoucherType ='Sales'and MSBranch ='" + MdiMainFrm.branchlbl.Text + "'"
                ' The last block to run leaves the grid showing its rows. Nothing in this class
                ' hides the grid again.
                TransactionSingleTBLDataGridView.Visible = True
            End If
        End If
    End Sub
End Class
