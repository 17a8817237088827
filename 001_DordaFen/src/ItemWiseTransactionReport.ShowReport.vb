' Runs the item-wise transaction report when Button3 is clicked. It first checks the user's view
' permission in UsrPrmiss, then writes the title, date range, generated time and a zero opening
' balance into the ReportTittle row for the selected branch. Next it reloads the heading, company
' and transaction tables and narrows the transaction grid with a binding-source filter built from
' voucher type, branch, dates and one chosen criterion. Totals of fixed grid columns go into text
' boxes and are formatted with the main form's decimal pattern, and ColumnsBtn_Click runs at the
' end. Form-level connections, commands and text boxes such as pvtittle and ViewTxt carry values
' between these steps, so their order matters.
Imports System.Data.SqlClient
Partial Public Class ItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A permission denial ends the handler before the grid, panels or totals change. Otherwise the
    ''' grid is shown, and data and filter are refreshed unless the stock transfer check fails. The
    ''' totals are then computed from whatever rows the grid lists, so every later step depends on
    ''' the state the earlier ones leave behind.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The permission lookup below uses this text as PVoucher, so the title must be set first.
        ' For example, picking "Sales" looks up the "Sales Report" row.
        pvtittle.Text = VoucherCmb.Text & " Report"

        '-----------------------User permission Config--------------------------

        con21.ConnectionString = Form1.DTConText.Text
        ' The connection is a form-level field that may still be open from an earlier click, and
        ' Open would throw on it.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        ' The connection string is read from Form1's connection text box on each click, so a
        ' change there is picked up the next time the button is pressed.
        con21.Open()
        ' CreateCommand returns a new command on each click, so the two parameters added below
        ' start from an empty collection rather than joining those of an earlier click.
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Only the first row read is used. If several permission rows match the same user and
        ' voucher, the order in which the server returns them decides which PView applies.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher"
        ' The user name is the text the main MDI form's user label holds at the moment of the
        ' click, and it must equal a stored PerUserName for any row to be found.
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.Parameters.AddWithValue("@PVoucher", pvtittle.Text)
        cmd21.ExecuteNonQuery()
        Dim DR21 As SqlDataReader
        DR21 = cmd21.ExecuteReader
        ' When the user has no row for this voucher, ViewTxt.Text is not reset. The value left
        ' from the previous run then decides the check below.
        If DR21.Read Then
            ' ToString turns a null PView into an empty string, which is not Block and so lets the
            ' report run.
            ViewTxt.Text = DR21(0).ToString
        End If
        ' Closing the connection also closes DR21.
        con21.Close()

        ' Only the exact text "Block" denies access. Any other value, including an empty one, lets
        ' the report run.
        If ViewTxt.Text = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            ' Show opens the message form without waiting, so the handler goes straight on to Exit
            ' Sub while the message stays on screen.
            MsgForm.Show()
            ' TopMost keeps the message above the report form, which stays open behind it.
            MsgForm.TopMost = True
            ' Leaving here skips the layout, data refresh and totals, so the grid and total boxes
            ' keep whatever the previous run put in them.
            Exit Sub
        End If

        ' The grid takes over the area of the hidden ReportViewer1 by docking to Fill. These
        ' layout changes come before the stock transfer check, so the grid is shown even when that
        ' check fails.
        TransactionsTBLDataGridView.Visible = True
        ReportViewer1.Visible = False
        TransactionsTBLDataGridView.Dock = DockStyle.Fill
        Panel3.Visible = False
        Panel9.Visible = True
        ' Panel3 is hidden while Panel9 and Panel12 are shown for grid view. The same two panels
        ' are shown again after the filters.
        Panel12.Visible = True


        ' A stock transfer needs two different branches. On this error the header updates and
        ' filters are skipped, but the display and totals code after this If still runs against
        ' whatever rows the grid already holds.
        If VoucherCmb.Text = "Stock Transfer" And ComboBox1.Text = ComboBox4.Text Then
            MsgForm.MsgLabel.Text = "Error : Same Branch and destination Branch."
            MsgForm.Show()
            ' Like the permission message, this one stays above the form and does not stop the
            ' handler.
            MsgForm.TopMost = True
        Else
            Me.Cursor = Cursors.WaitCursor

            ' Both pickers are set to the current moment. Their Text values together make up the
            ' "Report Generated At" line.
            generatedatpicker.Value = DateTime.Now
            reportgeneratedtime.Value = DateTime.Now
            ' This sets the same title as at the start of the handler, so the title written to
            ' ReportTittle below is the text that was used as the permission key.
            pvtittle.Text = VoucherCmb.Text & " Report"
            ' The window caption adds Item Wise, but the stored title does not.
            Me.Text = VoucherCmb.Text & " Report Item Wise"
            ' The same picker Text values are used in the filters below, so the heading and the
            ' filter show the same dates.
            pvdatebetween.Text = "Date Between : " & DateTimePicker1.Text & " To " & DateTimePicker2.Text
            ' The generated line joins the two pickers' Text with one space, so the date and time
            ' parts that appear depend on each picker's format setting.
            pvrptgenat.Text = "Report Generated At : " & generatedatpicker.Text & " " & reportgeneratedtime.Text
            '---------------------------------------------Report Header Update ----------------------------
            '-------------------------------------RPT TITTLE ----------------------------
            conRT.ConnectionString = Form1.DTConText.Text
            ' SqlConnection.Open throws if the connection is already open, so any open state is
            ' closed first. The same pattern repeats before each update.
            If conRT.State = ConnectionState.Open Then
                conRT.Close()
            End If
            conRT.Open()
            ' A fresh command for each update means the previous update's parameters are not
            ' carried into this one.
            cmdRT = conRT.CreateCommand
            cmdRT.CommandType = CommandType.Text
            ' Each update only touches the heading row whose RptBranch is the selected branch. If
            ' no row exists for that branch, nothing is written and nothing is inserted.
            cmdRT.CommandText = "Update ReportTittle SET RptTittle = @RptTittle where RptBranch = @RptBranch"
            ' The title parameter is the pvtittle text built from the voucher type, for example
            ' Sales Report.
            cmdRT.Parameters.AddWithValue("@RptTittle", pvtittle.Text)
            ' ComboBox1 holds the selected branch. The same text picks the heading row in all four
            ' updates and in the ReportTittle filter further down.
            cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text)
            cmdRT.ExecuteNonQuery()
            ' Each update closes the connection as soon as it has run, so no connection stays open
            ' between the four blocks.
            conRT.Close()
            '------------------------------------RPT DATE AND TO --------------------------
            conRT.ConnectionString = Form1.DTConText.Text
            If conRT.State = ConnectionState.Open Then
                conRT.Close()
            End If
            conRT.Open()
            cmdRT = conRT.CreateCommand
            cmdRT.CommandType = CommandType.Text
            cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = @RptDateFrmAndTo where RptBranch = @RptBranch"
            ' The stored range is the whole Date Between line, label included, not two separate
            ' dates.
            cmdRT.Parameters.AddWithValue("@RptDateFrmAndTo", pvdatebetween.Text)
            cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text)
            cmdRT.ExecuteNonQuery()
            conRT.Close()
            '-------------------------------------- Rpt Generated At ------------------
            conRT.ConnectionString = Form1.DTConText.Text
            If conRT.State = ConnectionState.Open Then
                conRT.Close()
            End If
            conRT.Open()
            cmdRT = conRT.CreateCommand
            cmdRT.CommandType = CommandType.Text
            cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch"
            ' As with the range, the stored value is the complete Report Generated At line.
            cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", pvrptgenat.Text)
            cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text)
            cmdRT.ExecuteNonQuery()
            conRT.Close()
            ' The connection string is set again before every update, so each block reads the
            ' current text of Form1's connection box.
            conRT.ConnectionString = Form1.DTConText.Text
            If conRT.State = ConnectionState.Open Then
                conRT.Close()
            End If
            conRT.Open()
            cmdRT = conRT.CreateCommand
            cmdRT.CommandType = CommandType.Text
            ' OpeningBalance is set to '0' for this branch's heading row every time this report
            ' runs.
            cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @RptBranch"
            ' This update takes only the branch parameter. The zero is a literal in the SQL text.
            cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text)
            cmdRT.ExecuteNonQuery()
            ' After the fourth update the connection is closed, and the table adapters below use
            ' their own connections.
            conRT.Close()
            '---------------------------------------------Report Header Update ----------------------------

            ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' This refill must come after the four updates so the bound heading shows the title,
            ' date range and generated time just written.
            Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)


            ' The adapter is pointed at the same connection text before filling, so the grid's
            ' rows come from the database the updates just wrote to.
            TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' The query narrows rows on the server by voucher name and by the picker Values. The
            ' binding source filter below narrows those rows further by branch and criterion, in
            ' memory.
            Me.TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(Me.DordaFenDBDataSet.TransactionsTBL, VoucherCmb.Text, DateTimePicker1.Value, DateTimePicker2.Value)

            ' Company data is refilled on every run, so edits to company details show up without
            ' reopening the form.
            CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Fill loads the company table without a condition. Only the binding source filter
            ' below limits which company row the report shows.
            Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

            ' Both sources are limited to the selected branch, so the company details and heading
            ' shown belong to that branch even when all branches are reported.
            CompanyTBLBindingSource.Filter = "ComBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"
            ' Doubling single quotes keeps a branch name that contains an apostrophe inside a
            ' single filter literal, in both this filter and the company filter above.
            ReportTittleBindingSource.Filter = "RptBranch = '" & ComboBox1.Text.Replace("'", "''") & "'"

            '-----------------WITHIN BRANCH-------------------------------
            If allbranchcheck.Checked = False Then
                ' The conditions are separate Ifs matched on exact text, and at most one matches.
                ' If ConditionCmb holds any other text, the filter keeps its value from the last
                ' run.
                If ConditionCmb.Text = "Default Report" Then
                    ' Setting Filter replaces the whole previous expression, so each match starts
                    ' over rather than adding terms. With voucher Sales and branch Main, the
                    ' default filter reads MVoucherName = 'Sales'and MBranch ='Main'and MDate >=
                    ' '...'and MDate <='...', with the picker texts in place of the dots.
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        ' Apart from stock transfers, the branch is matched on MBranch. MDate is
                        ' compared with the pickers' display Text inside a DataView filter
                        ' expression, not with their Values.
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'"
                    End If
                    ' Stock transfers match the source branch on MTransactionBranch and also
                    ' require MDestinationBranch to equal ComboBox4.
                    If VoucherCmb.Text = "Stock Transfer" Then
                        ' In this path the destination branch is enforced twice: by the earlier
                        ' check that it differs from the source, and by this MDestinationBranch
                        ' term.
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'"
                    End If
                End If
                ' By Mode Of Payment takes the default terms and adds an MMop term from MOPCmb.
                If ConditionCmb.Text = "By Mode Of Payment" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MMop ='" & MOPCmb.Text.Replace("'", "''") & "'"
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        ' For stock transfers the mode of payment term comes after the destination
                        ' branch term, so all three branch and criterion terms must hold.
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MMop ='" & MOPCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                ' The remaining criteria share one shape: the default terms plus one column
                ' compared with one combo box. Here MParty is matched with PartyCombo.
                If ConditionCmb.Text = "By Party" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        ' Chr(39) is a single quote. This expression has the same shape as the
                        ' ones built with literal quotes.
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MParty =" & Chr(39) & PartyCombo.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MParty =" & Chr(39) & PartyCombo.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MEmployee is matched with EmployeeCmb.
                If ConditionCmb.Text = "By Employee" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MEmployee =" & Chr(39) & EmployeeCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MEmployee =" & Chr(39) & EmployeeCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MUser is matched with UserCmb, the user chosen for the report, not the logged-in
                ' user used in the permission check.
                If ConditionCmb.Text = "By User" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MUser =" & Chr(39) & UserCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MUser =" & Chr(39) & UserCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MProcessStatus is matched with StatusCmb.
                If ConditionCmb.Text = "By Voucher Status" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MProcessStatus =" & Chr(39) & StatusCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MProcessStatus =" & Chr(39) & StatusCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MItemCode is compared with ItemCombo's text, so rows match only when that text
                ' equals the stored item code.
                If ConditionCmb.Text = "By Item" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MItemCode =" & Chr(39) & ItemCombo.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MItemCode =" & Chr(39) & ItemCombo.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MCategory is matched with CategoryCmb.
                If ConditionCmb.Text = "By Category" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MCategory =" & Chr(39) & CategoryCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MCategory =" & Chr(39) & CategoryCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MManufacturer is matched with ManufactCmb.
                If ConditionCmb.Text = "By Manufacturer" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MManufacturer =" & Chr(39) & ManufactCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MManufacturer =" & Chr(39) & ManufactCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MTaxClass is matched with TaxClassCmb.
                If ConditionCmb.Text = "By Tax Class" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MTaxClass =" & Chr(39) & TaxClassCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MTaxClass =" & Chr(39) & TaxClassCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MModeOfItem is matched with Modeofitemcmb.
                If ConditionCmb.Text = "By Mode Of Item" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MModeOfItem =" & Chr(39) & Modeofitemcmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MModeOfItem =" & Chr(39) & Modeofitemcmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MSection is matched with SectionCmb.
                If ConditionCmb.Text = "By Section" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MSection =" & Chr(39) & SectionCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MSection =" & Chr(39) & SectionCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
                ' MPriceList is matched with PriceListCmb.
                If ConditionCmb.Text = "By Pricelist" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MBranch ='" & ComboBox1.Text.Replace("'", "''") & Chr(39) & "and MDate >= '" & DateTimePicker1.Text & Chr(39) & "and MDate <=" & Chr(39) & DateTimePicker2.Text & Chr(39) & "and MPriceList =" & Chr(39) & PriceListCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                    If VoucherCmb.Text = "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MTransactionBranch ='" & ComboBox1.Text.Replace("'", "''") & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MDestinationBranch ='" & ComboBox4.Text.Replace("'", "''") & "'and MPriceList =" & Chr(39) & PriceListCmb.Text.Replace("'", "''") & Chr(39) & ""
                    End If
                End If
            End If

            '--------------------------------- WITH ALL BRANCH---------------------

            If allbranchcheck.Checked = True Then
                ' Unlike the within-branch path, the old filter is removed first. So if
                ' ConditionCmb holds text that matches none of the conditions below, every row
                ' loaded by FillByMVoucherNameDateRange stays listed.
                TransactionsTBLBindingSource.RemoveFilter()
                ' In all-branch mode no branch term is added. A stock transfer sets no filter
                ' here, so every row of the period shows.
                If ConditionCmb.Text = "Default Report" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        ' Of the default terms, only the voucher name and the two date bounds
                        ' remain.
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Mode Of Payment" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MMop ='" & MOPCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Party" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        ' Here the quotes are written as literals rather than with Chr(39). The
                        ' expression has the same shape as its within-branch counterpart minus the
                        ' branch term.
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MParty ='" & PartyCombo.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Employee" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MEmployee ='" & EmployeeCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By User" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MUser ='" & UserCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Voucher Status" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MProcessStatus ='" & StatusCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Item" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MItemCode ='" & ItemCombo.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Category" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MCategory ='" & CategoryCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Manufacturer" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MManufacturer ='" & ManufactCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Tax Class" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MTaxClass ='" & TaxClassCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Mode Of Item" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MModeOfItem ='" & Modeofitemcmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Section" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MSection ='" & SectionCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
                If ConditionCmb.Text = "By Pricelist" Then
                    If VoucherCmb.Text <> "Stock Transfer" Then
                        TransactionsTBLBindingSource.Filter = "MVoucherName = '" & VoucherCmb.Text & "'and MDate >= '" & DateTimePicker1.Text & "'and MDate <='" & DateTimePicker2.Text & "'and MPriceList ='" & PriceListCmb.Text.Replace("'", "''") & "'"
                    End If
                End If
            End If
        End If

        ' This runs on every path that passes the permission check, including after the stock
        ' transfer error.
        TransactionsTBLDataGridView.Visible = True
        ' This repeats part of the earlier layout and also shows the date and generated-at labels.
        ' On the stock transfer error path those labels still hold the text from the previous run.
        ReportViewer1.Visible = False
        TransactionsTBLDataGridView.Dock = DockStyle.Fill
        pvtittle.Visible = True
        Panel12.Visible = True
        Panel9.Visible = True
        Panel6.Visible = True
        ' The logo panel is hidden while the grid view is shown.
        logopnl.Visible = False
        pvdatebetween.Visible = True
        pvrptgenat.Visible = True
        '------- Total Summary -----------------
        Dim s As String = 0
        ' Totals are taken over the rows the grid lists, which after the filter above are only the
        ' matching rows. If 10 rows are loaded and the filter keeps 4, each total adds up those 4.
        Dim sgs As String
        Dim cg As String
        Dim igs As String
        Dim cs As String
        Dim grandt As String
        Dim dis As String
        Dim ds As String
        Dim dse As String
        Dim ds4 As String
        Dim rthg As String
        Dim Was As Integer
        Dim Wb As Integer
        Dim Wc As Integer
        Dim Wd As Integer
        Dim We As Integer
        Dim Wf As Integer
        Dim Wg As Integer
        Dim Wh As Integer
        Dim Wi As Integer
        Dim Wj As Integer
        Dim Wk As Integer

        ' Cells are read by column collection index, not by header. Quantity is at 27, SGST 35,
        ' CGST 37, IGST 39, cess 41, grand total 42, discount 43, taxable 44, tax 45, net amount
        ' 46 and non-taxable 53. Adding or removing grid columns shifts these totals onto other
        ' fields.
        For Was = 0 To TransactionsTBLDataGridView.RowCount - 1
            s += TransactionsTBLDataGridView.Rows(Was).Cells(27).Value
        Next

        'Total qty
        qtytxt.Text = s

        'Total Sgst
        sgs = 0
        For Wb = 0 To TransactionsTBLDataGridView.RowCount - 1
            sgs += TransactionsTBLDataGridView.Rows(Wb).Cells(35).Value
        Next
        ' The text boxes hold raw sums at this point. The decimal format is applied only after the
        ' GST total has been computed from them.
        sgst.Text = sgs
        'Total Cgst
        cg = 0
        For Wc = 0 To TransactionsTBLDataGridView.RowCount - 1
            cg += TransactionsTBLDataGridView.Rows(Wc).Cells(37).Value
        Next
        cgst.Text = cg

        'Total Igst
        igs = 0
        For Wd = 0 To TransactionsTBLDataGridView.RowCount - 1
            igs += TransactionsTBLDataGridView.Rows(Wd).Cells(39).Value
        Next
        igsttxt.Text = igs

        'Total Cess
        cs = 0
        For We = 0 To TransactionsTBLDataGridView.RowCount - 1
            cs += TransactionsTBLDataGridView.Rows(We).Cells(41).Value
        Next
        cesstxt.Text = cs

        'Total Grand
        grandt = 0
        For Wf = 0 To TransactionsTBLDataGridView.RowCount - 1
            grandt += TransactionsTBLDataGridView.Rows(Wf).Cells(42).Value
        Next
        grandtotaltxt.Text = grandt

        'Total Discount
        dis = 0
        For Wg = 0 To TransactionsTBLDataGridView.RowCount - 1
            dis += TransactionsTBLDataGridView.Rows(Wg).Cells(43).Value
        Next
        discoundtxt.Text = dis


        'Total Taxable
        ds = 0
        For Wh = 0 To TransactionsTBLDataGridView.RowCount - 1
            ds += TransactionsTBLDataGridView.Rows(Wh).Cells(44).Value
        Next
        taxabletxt.Text = ds


        'Total Tax
        dse = 0
        For Wi = 0 To TransactionsTBLDataGridView.RowCount - 1
            dse += TransactionsTBLDataGridView.Rows(Wi).Cells(45).Value
        Next
        taxtxt.Text = dse

        'Total Net amt
        ds4 = 0
        For Wj = 0 To TransactionsTBLDataGridView.RowCount - 1
            ds4 += TransactionsTBLDataGridView.Rows(Wj).Cells(46).Value
        Next
        netamt.Text = ds4

        'Total Non Taxable
        rthg = 0
        For Wk = 0 To TransactionsTBLDataGridView.RowCount - 1
            rthg += TransactionsTBLDataGridView.Rows(Wk).Cells(53).Value
        Next
        nontaxabletxt.Text = rthg

        ' Val reads the raw sums before formatting, and it stops at the first comma, so this line
        ' must stay above the step that formats and then strips commas. Example: SGST 9, CGST 9,
        ' IGST 0 and cess 1.5 give a total GST of 19.5.
        totalgst.Text = Val(sgst.Text) + Val(cgst.Text) + Val(igsttxt.Text) + Val(cesstxt.Text)

        '-----------------Decimal Format-----------------------------------------------------------
        Dim format As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' The pattern wraps the main form's decimal text in a composite format item. If that text
        ' were N2, a sum of 1234.5 would become 1,234.50, and the next line would strip it to
        ' 1234.50.
        grandtotaltxt.Text = String.Format(format, CDbl(grandtotaltxt.Text))
        ' CDbl above parses the raw sum before formatting, so each box must still hold a plain
        ' number when its own format step runs.
        grandtotaltxt.Text = grandtotaltxt.Text.Replace(",", String.Empty)

        discoundtxt.Text = String.Format(format, CDbl(discoundtxt.Text))
        discoundtxt.Text = discoundtxt.Text.Replace(",", String.Empty)

        taxabletxt.Text = String.Format(format, CDbl(taxabletxt.Text))
        taxabletxt.Text = taxabletxt.Text.Replace(",", String.Empty)

        nontaxabletxt.Text = String.Format(format, CDbl(nontaxabletxt.Text))
        nontaxabletxt.Text = nontaxabletxt.Text.Replace(",", String.Empty)

        taxtxt.Text = String.Format(format, CDbl(taxtxt.Text))
        taxtxt.Text = taxtxt.Text.Replace(",", String.Empty)

        netamt.Text = String.Format(format, CDbl(netamt.Text))
        netamt.Text = netamt.Text.Replace(",", String.Empty)

        sgst.Text = String.Format(format, CDbl(sgst.Text))
        sgst.Text = sgst.Text.Replace(",", String.Empty)

        cgst.Text = String.Format(format, CDbl(cgst.Text))
        cgst.Text = cgst.Text.Replace(",", String.Empty)

        igsttxt.Text = String.Format(format, CDbl(igsttxt.Text))
        igsttxt.Text = igsttxt.Text.Replace(",", String.Empty)

        cesstxt.Text = String.Format(format, CDbl(cesstxt.Text))
        cesstxt.Text = cesstxt.Text.Replace(",", String.Empty)

        ' totalgst was computed from the component boxes before they were formatted, so its value
        ' does not depend on the format steps above.
        totalgst.Text = String.Format(format, CDbl(totalgst.Text))
        totalgst.Text = totalgst.Text.Replace(",", String.Empty)

        ' Quantity uses the same decimal pattern as the money totals, so it shows the same number
        ' of decimal places.
        qtytxt.Text = String.Format(format, CDbl(qtytxt.Text))
        qtytxt.Text = qtytxt.Text.Replace(",", String.Empty)

        '=---------------Total Summary--------------------------------------------------------------"
        '-------------------------- Stock Movement TOTAL ----------------------
        If CLTraItmRptDataGridView.CurrentRow IsNot Nothing AndAlso CLTraItmRptDataGridView.CurrentRow.Cells(56).Value = "Show" Then
            ' Stock movement is loaded only when column 56 of the current row in
            ' CLTraItmRptDataGridView reads "Show".
            StockBtn_Click(sender, e) 'To Load Stock Movement_Report
        End If

        ' ColumnsBtn_Click receives this handler's sender and arguments and runs after the totals,
        ' on every path that passed the permission check.
        ColumnsBtn_Click(sender, e)
        ' The wait cursor is only set in the Else branch, but the cursor is restored here on every
        ' path.
        Me.Cursor = Cursors.Default

    End Sub

End Class
