' Loads a party's bill-wise statement when Button3 is clicked: it restores one saved setting into
' ComboBox2 from a text file, stops with a message when the package is POS, and otherwise refills
' DordaFenDBDataSet.LedgerMainTBL and sets row filters on five binding sources, four for aging
' buckets derived from EndDate and one for the StartDate to EndDate range. ComboBox1 selects all,
' settled or non-settled rows, AllCheck drops the branch restriction, PartyGroupTxt selects
' customer or supplier exclusions, and CheckBox1 decides whether Journal rows count. It then
' totals the main grid's bill, settled and balance columns and writes each row's age in days.
Partial Class BillWisePrintForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles Button3's Click and keeps no state of its own. Every input is read from controls on
    ''' this form, on MdiMainFrm and on Form1, and every result goes into the typed dataset, the
    ''' binding-source filters, grid cells and the total text boxes. PartyTXT, BranchCombo,
    ''' PartyGroupTxt, StartDate, EndDate, ComboBox1, AllCheck and CheckBox1 must already hold their
    ''' values when the button is pressed, because nothing here checks them before they are used in
    ''' queries and filter expressions.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Turns on unstructured error handling for the whole method, not just for the file read
        ' below. Any runtime error raised while this handler is enabled and not already handling
        ' an error sends control to the PrinterSettings label. A missing or unreadable settings
        ' file therefore does not stop the statement from loading; only ComboBox2 keeps whatever
        ' text it already had.
        On Error GoTo PrinterSettings:
        ' The folder comes from the application's own install location, so the settings file must
        ' sit beside the executable; the current working directory plays no part in where it is
        ' looked for.
        Dim sourcePath As String = My.Application.Info.DirectoryPath
        ' Despite its extension the file is opened as plain text, and only its first line is ever
        ' used.
        Dim destinationFile As String = sourcePath & "\BillWiseStatement.dll"
        ' Throws when the file does not exist or cannot be opened. The On Error handler then jumps
        ' straight to PrinterSettings, so the ReadLine, the ComboBox2 update and the Close below
        ' are all skipped; no reader exists on that path because none was created.
        Dim objReader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(destinationFile)
        Dim Str1 As String
        ' ReadLine returns Nothing when the file has no lines. Visual Basic string comparison
        ' treats Nothing as equal to an empty string, so an empty file and a blank first line both
        ' take the empty Case below and leave ComboBox2 as it was.
        Str1 = objReader.ReadLine
        Select Case Str1
            Case ""
            Case Else
                ' Any non-blank first line is copied into ComboBox2.Text unchanged, surrounding
                ' spaces included; no trimming or checking against the combo box's items happens
                ' here.
                ComboBox2.Text = Str1

        End Select
        ' Reached only when both opening and reading succeeded; the reader is released before the
        ' method moves on to the database work.
        objReader.Close()
' Both the normal path and the error path arrive here. After a jump caused by an error, the
' handler stays in its handling state for the rest of the method, so a further error is not caught
' by it and goes up to the caller. When no error has happened yet, a later error anywhere below
' jumps back to this label and the package check and the whole load run again from here.
PrinterSettings:
        ' Gates the whole statement load on the package name shown in MdiMainFrm.PackageLBL. Only
        ' the exact text POS blocks it; any other value, an empty label included, lets the load
        ' proceed.
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            MsgForm.MsgLabel.Text = "For accessing this feature, Required to upgrade your package."
            ' MsgForm is shown modelessly and then given TopMost so it stays above the other
            ' windows after this form closes.
            MsgForm.Show()
            MsgForm.TopMost = True
            ' Close does not leave the method: execution continues past the End If and still runs
            ' the panel and grid visibility settings at the end of the handler.
            Me.Close()
        Else
            ' Switches the form from its report view to its grid view before any data is fetched:
            ' the grid panels are shown while logopnl and ReportViewer1 are hidden. Panel11 is
            ' hidden here and is touched again only after the totals.
            Panel9.Visible = True
            Panel5.Visible = True
            Panel11.Visible = False
            Panel1.Visible = True
            logopnl.Visible = False
            ReportViewer1.Visible = False
            LedgerMainTBLDataGridView.Visible = True
            BVSettleDataGridView.Visible = True
            ' Fill docking makes the main ledger grid take the free space of its container; the
            ' same setting is made again at the end of the handler, on every path.
            LedgerMainTBLDataGridView.Dock = DockStyle.Fill
            ' Each table adapter call in this method is preceded by a copy of the connection
            ' string out of Form1.DTConText, so an edit made in that text box between clicks takes
            ' effect on the next fill. An empty or unusable connection string makes the fill below
            ' raise an error, which goes to the On Error label.
            Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Fills LedgerHeadTbl for the party named in PartyTXT. This fill takes only the name,
            ' with no branch or status, so its result is the same whatever AllCheck, ComboBox1 and
            ' CheckBox1 say.
            Me.LedgerHeadTblTableAdapter.FillByEqlLedName(Me.DordaFenDBDataSet.LedgerHeadTbl, PartyTXT.Text)

            ' CheckBox1 chooses between two voucher-type rules used by the filters below.
            ' Unticked, Journal, Receipt (Customers) and Payment (Suppliers) rows are hidden
            ' together with the group's own two excluded types; ticked, only Receipt and Sales
            ' Return (customers) or Payment and Purchase Return (suppliers) are hidden and Journal
            ' rows are let in through an extra alternative. Both branches compute the same aging
            ' dates and make the same fills.
            If CheckBox1.Checked = False Then
                ' Each aging bucket is a pair of pickers derived from EndDate, both ends
                ' inclusive. With EndDate on day D: 0-30 covers D-30 to D, 31-60 covers D-60 to
                ' D-31, 61-90 covers D-90 to D-61, and 91+ covers D-25000 to D-91. A row dated
                ' D-30 lands in the first bucket and one dated D-31 in the second, so no whole day
                ' belongs to two buckets.
                ZeroToThirtyStart.Value = EndDate.Value.AddDays(-30)
                ' AddDays(-0) yields EndDate's own value, so the newest bucket ends on the
                ' statement's end date itself.
                ZeroToThirtyEnd.Value = EndDate.Value.AddDays(-0)
                ThirtyOnetToSixtyStart.Value = EndDate.Value.AddDays(-60)
                ThirtyOnetToSixtyEnd.Value = EndDate.Value.AddDays(-31)
                ' The 61-90 bucket starts at D-90 and ends at D-61; a row dated D-61 is in it,
                ' while D-60 belongs to 31-60.
                SixtyOneToNinetyStart.Value = EndDate.Value.AddDays(-90)
                SixtyOneToNinetyEnd.Value = EndDate.Value.AddDays(-61)
                ' 25000 days is about 68 years, which works as an open lower bound: everything
                ' from 91 days before EndDate back over that span counts as 91+. An EndDate within
                ' about 68 years of the picker's minimum date would push this start below that
                ' minimum and the assignment would raise an error.
                NinetyOneAbowStart.Value = EndDate.Value.AddDays(-25000)
                ' The 91+ bucket ends at D-91, one day before the 61-90 bucket starts, so together
                ' the four buckets span D-25000 to D with no gap. These assignments must happen
                ' before the filters below, which read the pickers' Text; otherwise the filters
                ' would use the previous click's bucket dates.
                NinetyOneAbowEnd.Value = EndDate.Value.AddDays(-91)

                ' The three ComboBox1 choices are tested as separate Ifs with exact text, not as
                ' ElseIf. Any other text, an empty combo included, matches none of them, so no
                ' fill runs and each binding source keeps the filter from the previous click.
                If ComboBox1.Text = "All Vouchers" Then
                    ' The wait cursor is set back to Default only at the end of this If block.
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Every block in this method fills the same
                        ' DordaFenDBDataSet.LedgerMainTBL. Within one click, every block for the
                        ' same ComboBox1 and AllCheck values calls the same fill with the same
                        ' arguments. The repeated fills therefore bring back rows chosen by the
                        ' same query each time.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        ' PartyGroupTxt decides which voucher types are hidden. Both tests are
                        ' exact, so a group other than Customer or Supplier sets no filter and
                        ' BindingSource4 keeps its earlier filter even though the table was just
                        ' refilled.
                        If PartyGroupTxt.Text = "Customer" Then
                            ' The filter expression binds AND tighter than OR, so it reads as two
                            ' alternatives: (date in the 91+ range, this party, this branch, type
                            ' not one of the five listed) OR (type Opening with the same party,
                            ' branch and range). The name, branch and date terms repeat inside the
                            ' first alternative without changing its result. Example: a Sales
                            ' Return for this party and branch dated D-120 fails the first
                            ' alternative and is not Opening, so it stays hidden.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier counterpart: Payment and Purchase Return take the place of
                            ' Receipt and Sales Return, while Journal, Receipt (Customers) and
                            ' Payment (Suppliers) stay excluded. Example: a row of any other type
                            ' dated D-95 in this branch passes because D-25000 ≤ D-95 ≤ D-91,
                            ' while a Payment dated D-95 is hidden.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If

                    ' With AllCheck ticked the branch is ignored: the fill takes the party's rows
                    ' from all branches and the filters below carry no LedBranch term. As a
                    ' Boolean, Checked satisfies exactly one of the two tests on AllCheck, so one
                    ' of the two blocks runs.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' FillByLedLedgerName takes only the party name, so the table holds the
                        ' party's rows across all branches and statuses for the filter to narrow.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Same two alternatives as the branch-bound customer filter with every
                            ' LedBranch term removed. Example: a row of a non-excluded type dated
                            ' D-100 shows in this bucket whichever branch recorded it; a Journal
                            ' row on the same date does not.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier filter across all branches: Payment, Purchase Return,
                            ' Journal, Receipt (Customers) and Payment (Suppliers) are hidden,
                            ' while Opening rows and other types dated from D-25000 to D-91 show
                            ' whatever their LedBranch.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If
                    ' Restores the normal cursor. ComboBox1.Text can equal at most one of the
                    ' three tested strings, so at most one of the three blocks for this bucket
                    ' does any work.
                    Me.Cursor = Cursors.Default
                End If
                ' Settled Vouchers narrows both the fill and the filters to the status literal
                ' Settled, which is passed to the query and repeated in each expression.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' The query receives party, branch and the literal Settled, so rows of any
                        ' other status do not reach the table on this path.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Adds LedStatus = 'Settled' to both alternatives, repeating the
                            ' fill's own restriction. Example: a settled Opening row of this party
                            ' and branch dated D-200 shows through the second alternative; a
                            ' non-settled row is not in the table at all after this fill.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier version with the status term. Example: a settled Purchase
                            ' Return dated D-150 stays hidden, because its type fails the first
                            ' alternative and it is not Opening.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If

                    ' All branches with status Settled: the fill passes party and status only, and
                    ' the filters keep the status term but carry no branch term.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' FillByLedLedgerNameLedStatus with Settled loads the party's settled rows
                        ' from all branches.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled row of a non-excluded type dated D-365 from any
                            ' branch shows in 91+; a settled Receipt on the same date is hidden.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, all branches, settled only: a settled Payment (Suppliers)
                            ' row dated D-91 is hidden even though it sits on the bucket's last
                            ' day, because its type is excluded.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non Settled Vouchers follows a different order from the other two choices: the
                ' branch-bound fill runs before AllCheck is looked at. With AllCheck unticked that
                ' fill is the one the filters act on; with AllCheck ticked the party-wide status
                ' fill below runs right after it and the table is loaded again.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Passes the literal Non Settled, space included, as the status. The same text
                    ' appears in each filter below, so the query argument and the filter terms
                    ' must change together if the stored status value changes.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    ' No connection-string copy is needed inside this branch, because it was made
                    ' just above for the unconditional fill.
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a non-settled Receipt (Customers) row dated D-100 in this
                            ' branch is hidden by the first alternative, while a non-settled row
                            ' of a non-excluded type dated D-92 shows because D-92 ≤ D-91.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, non-settled: a Purchase Return dated D-300 is
                            ' hidden; a non-settled Opening row dated D-300 shows through the
                            ' second alternative.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If

                    ' Runs after the unconditional branch-bound fill above, so when AllCheck is
                    ' ticked the table ends up holding the party's non-settled rows from all
                    ' branches.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Loads the party's non-settled rows from all branches, for the
                        ' branch-free filters below.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free, non-settled customer filter. Example: a non-settled row
                            ' of a non-excluded type dated D-91 in any branch shows; the same row
                            ' dated D-90 belongs to the 61-90 bucket and is hidden here.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free, non-settled supplier filter; Payment, Purchase Return,
                            ' Journal and the two listed settlement types are hidden in this
                            ' bucket.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' The same three choices are handled again for the 61-90 bucket, which filters
                ' BindingSource3 with the SixtyOneToNinety pickers; the fill calls match those
                ' made for the 91+ bucket.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Customer 61-90 filter, branch-bound. With EndDate on day D a row
                            ' passes the date terms when D-90 ≤ LedDate ≤ D-61. Example: a
                            ' non-excluded row dated D-75 shows, while one dated D-60 belongs to
                            ' 31-60 and is hidden here.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier 61-90 filter, branch-bound. Example: a Purchase Return
                            ' dated D-70 is hidden because its type is excluded; an Opening row
                            ' dated D-70 shows through the second alternative.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If

                    ' Branch-free handling for the 61-90 bucket: the fill loads the party's rows
                    ' from all branches and the filters carry no branch term.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party-only fill, all branches and statuses.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a row of a non-excluded type dated D-61 in any branch shows
                            ' on the bucket's last day; a Journal row on the same day is hidden
                            ' under the unticked rule.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, all branches: rows dated D-90 to D-61 show unless their
                            ' type is Payment, Purchase Return, Journal, Receipt (Customers) or
                            ' Payment (Suppliers), or they are Opening rows, which show either
                            ' way.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the 61-90 bucket, with the fill and filters both restricted to
                ' the literal Settled.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party, branch and Settled go to the query; other statuses do not reach
                        ' the table on this path.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled row of a non-excluded type in this branch dated
                            ' D-80 shows; a settled Sales Return dated D-80 is hidden.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, settled. Example: a settled Opening row dated
                            ' D-89 shows through the second alternative even though it would also
                            ' pass the first.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If

                    ' All branches, settled, for the 61-90 bucket.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Replaces the table with the party's settled rows from all branches.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled row of a non-excluded type dated D-62 from any
                            ' branch shows; a settled Receipt dated D-62 does not.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, all branches, settled: the type exclusions and the date
                            ' window D-90 to D-61 apply; branch does not.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled rows for the 61-90 bucket; as in the other Non Settled blocks, the
                ' branch-bound fill runs before AllCheck is tested.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Unconditional branch-bound fill with the literal Non Settled; when AllCheck
                    ' is ticked the table is filled again further down.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    ' No second connection-string copy is needed here because the one above still
                    ' applies.
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a non-settled row of a non-excluded type in this branch
                            ' dated D-65 shows; a non-settled Journal row dated D-65 is hidden.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, non-settled. Example: a non-settled Payment
                            ' dated D-85 is hidden; a non-settled Opening row dated D-85 shows.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If

                    ' Runs right after the branch-bound fill above, so with AllCheck ticked the
                    ' party's non-settled rows from all branches are what the filters see.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party and Non Settled only, no branch.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled customer filter. Example: a row of a
                            ' non-excluded type dated D-90 shows on the bucket's first day; D-91
                            ' falls into 91+.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled supplier filter with the usual five supplier
                            ' exclusions for this rule and the D-90 to D-61 window.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Now the 31-60 bucket, which filters BindingSource2 with the ThirtyOnetToSixty
                ' pickers; the same fills are made again.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party and branch only, so the table holds all statuses from this branch.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Customer 31-60 filter, branch-bound. Example with EndDate on day D:
                            ' a non-excluded row dated D-45 shows because D-60 ≤ D-45 ≤ D-31,
                            ' while a row dated D-30 belongs to 0-30 and is hidden here.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier 31-60 filter, branch-bound. Example: a Payment (Suppliers)
                            ' row dated D-40 is hidden, while another row type dated D-40 in this
                            ' branch shows.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If

                    ' Branch-free handling for the 31-60 bucket.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party-only fill across branches and statuses.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a row of a non-excluded type dated D-31 from any branch
                            ' shows on the bucket's last day; a Sales Return on the same day is
                            ' hidden.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, all branches: types outside the supplier exclusions dated
                            ' D-60 to D-31 show, Opening rows included.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the 31-60 bucket.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party, branch and Settled go to the query.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled row of a non-excluded type in this branch dated
                            ' D-50 shows; a settled Receipt (Customers) row dated D-50 is hidden.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, settled: a settled Purchase Return dated D-33
                            ' is hidden, a settled row of another type dated D-33 shows.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If

                    ' All branches, settled, for the 31-60 bucket.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party's settled rows from all branches.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled Opening row dated D-60 from any branch shows on
                            ' the bucket's first day.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, all branches, settled: D-60 to D-31, with the supplier
                            ' type exclusions.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled rows for the 31-60 bucket, with the branch-bound fill first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Branch-bound non-settled fill; it is followed by a party-wide fill when
                    ' AllCheck is ticked.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    ' The connection string set just above still applies here.
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a non-settled row of a non-excluded type in this branch
                            ' dated D-35 shows; a non-settled Receipt dated D-35 is hidden.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, non-settled. Example: a non-settled row of
                            ' another type dated D-58 shows; a non-settled Payment on that day is
                            ' hidden.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If

                    ' With AllCheck ticked, the party's non-settled rows from all branches replace
                    ' the branch-bound load above.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party and Non Settled only.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled customer filter for D-60 to D-31; Journal
                            ' and the two listed settlement types are hidden along with Receipt
                            ' and Sales Return.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled supplier filter for D-60 to D-31.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Finally the 0-30 bucket, which filters BindingSource1 with the ZeroToThirty
                ' pickers; its window ends on EndDate itself.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party and branch, all statuses.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Customer 0-30 filter, branch-bound. Example: with EndDate on day D,
                            ' a non-excluded row dated D-10 shows because D-30 ≤ D-10 ≤ D; a row
                            ' dated D+1, after EndDate, falls in no bucket at all.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier 0-30 filter, branch-bound. Example: a Purchase Return dated
                            ' D-5 is hidden; an Opening row dated D-5 shows.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If

                    ' Branch-free handling for the 0-30 bucket.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party-only fill.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a non-excluded row dated D from any branch shows, because
                            ' the upper bound is EndDate's own day.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, all branches: D-30 to D, supplier exclusions, Opening rows
                            ' kept.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the 0-30 bucket.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party, branch and Settled.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled row of a non-excluded type in this branch dated
                            ' D-29 shows; a settled Journal row on the same day is hidden under
                            ' the unticked rule.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, settled: D-30 to D with the supplier
                            ' exclusions.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If

                    ' All branches, settled, for the 0-30 bucket.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party's settled rows from all branches.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled row of a non-excluded type dated D-30 from any
                            ' branch shows on the bucket's first day.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, all branches, settled, D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled rows for the 0-30 bucket, with the branch-bound fill first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Branch-bound non-settled fill, followed by a party-wide one when AllCheck is
                    ' ticked.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    ' The connection string set above still applies.
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a non-settled row of a non-excluded type in this branch
                            ' dated D-2 shows; a non-settled Sales Return dated D-2 is hidden.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, non-settled, D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If

                    ' With AllCheck ticked, the party's non-settled rows from all branches replace
                    ' the branch-bound load.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party and Non Settled only.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled customer filter for D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled supplier filter for D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If

                ' The main binding source uses StartDate and EndDate rather than the aging
                ' pickers, so its range is whatever the user entered. A StartDate later than
                ' EndDate leaves no date that passes both bounds, so the main filter hides all
                ' rows.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party and branch, all statuses, for the main range.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        ' ReportTittleBindingSource is narrowed to the RptBranch equal to
                        ' BranchCombo, and in this section that happens on the AllCheck path too,
                        ' where the ledger rows themselves are not branch-bound.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Main customer filter, branch-bound, over StartDate to EndDate.
                            ' Example: with StartDate on day S, a non-excluded row dated S shows
                            ' because the lower bound is inclusive; a row dated one day before S
                            ' is hidden.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Main supplier filter, branch-bound, over StartDate to EndDate with
                            ' the supplier exclusions.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    ' Branch-free handling for the main range.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party-only fill.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        ' The report title source still follows BranchCombo here, although the
                        ' ledger rows come from all branches.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free main customer filter, StartDate to EndDate.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free main supplier filter, StartDate to EndDate.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the main range.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party, branch and Settled.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        ' Title source narrowed to the selected branch.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Main customer filter, this branch, settled only, StartDate to
                            ' EndDate.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Main supplier filter, this branch, settled only, StartDate to
                            ' EndDate.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    ' All branches, settled, for the main range.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        ' Title source narrowed to BranchCombo even on this all-branch path.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free settled main customer filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free settled main supplier filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled rows for the main range, with the branch-bound fill first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Branch-bound non-settled fill; a party-wide one follows when AllCheck is
                    ' ticked.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    ' In this block the title filter is set inside each AllCheck branch rather
                    ' than next to the fill, which has the same effect, since one of the two
                    ' branches runs.
                    If AllCheck.Checked = False Then
                        ' Title source narrowed to the selected branch.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Main customer filter, this branch, non-settled, StartDate to
                            ' EndDate.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Main supplier filter, this branch, non-settled, StartDate to
                            ' EndDate.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    ' With AllCheck ticked, the party's non-settled rows from all branches replace
                    ' the branch-bound load.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        ' Title source narrowed to BranchCombo.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled main customer filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled main supplier filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                'aging
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
                ' Each aging grid is sorted ascending on its first column after every filter has
                ' been set, so the sort orders the rows those filters left visible.
                zeroToThirtyGrid.Sort(zeroToThirtyGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                ' Same ascending sort on the 31-60 grid's first column.
                ThirtyOneToSixtyGrid.Sort(ThirtyOneToSixtyGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                ' Same ascending sort on the 61-90 grid's first column.
                SixtyoneToNinentyGrid.Sort(SixtyoneToNinentyGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                ' Same ascending sort on the 91+ grid's first column.
                NinetyOneAbowGrid.Sort(NinetyOneAbowGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

            Else
                ' Ticked CheckBox1 recomputes the same bucket dates from EndDate as the unticked
                ' branch; only the voucher-type rules in the filters differ.
                ZeroToThirtyStart.Value = EndDate.Value.AddDays(-30)
                ZeroToThirtyEnd.Value = EndDate.Value.AddDays(-0)
                ThirtyOnetToSixtyStart.Value = EndDate.Value.AddDays(-60)
                ThirtyOnetToSixtyEnd.Value = EndDate.Value.AddDays(-31)
                SixtyOneToNinetyStart.Value = EndDate.Value.AddDays(-90)
                SixtyOneToNinetyEnd.Value = EndDate.Value.AddDays(-61)
                ' Same 25000-day lower bound as in the unticked branch.
                NinetyOneAbowStart.Value = EndDate.Value.AddDays(-25000)
                NinetyOneAbowEnd.Value = EndDate.Value.AddDays(-91)

                ' Journal-inclusive variant: each filter in this branch lists two excluded types
                ' and adds a third alternative for Journal rows, besides the Opening one.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party and branch, all statuses.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' With AND before OR this reads as three alternatives: (91+ range,
                            ' party, branch, type neither Receipt nor Sales Return) OR (type
                            ' Journal, party, branch, range) OR (type Opening, party, branch,
                            ' range). Example: a Receipt (Customers) row dated D-100 now shows,
                            ' because only Receipt and Sales Return are excluded, while under the
                            ' unticked rule it was hidden.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, Journal-inclusive: only Payment and Purchase
                            ' Return are hidden. Example: a Payment (Suppliers) row dated D-120
                            ' shows here, though the unticked rule hides it.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If

                    ' Branch-free handling for the 91+ bucket under the Journal-inclusive rule.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a Journal row dated D-200 from any branch passes both the
                            ' first and the Journal alternative; a Sales Return on that day passes
                            ' neither.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, all branches, Journal-inclusive: rows dated D-25000 to
                            ' D-91 show unless they are Payment or Purchase Return.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the 91+ bucket under the Journal-inclusive rule.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Each of the three alternatives carries the status term, so a Journal
                            ' row shows only when it is settled. Example: a settled Journal dated
                            ' D-95 in this branch shows; a settled Receipt on that day is hidden.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, settled, Journal-inclusive: a settled
                            ' Purchase Return dated D-150 is hidden; a settled Journal dated D-150
                            ' shows.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If

                    ' All branches, settled, Journal-inclusive.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free settled customer filter with Receipt and Sales Return
                            ' hidden.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free settled supplier filter with Payment and Purchase Return
                            ' hidden.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled rows for the 91+ bucket under the Journal-inclusive rule, with the
                ' branch-bound fill first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Branch-bound non-settled fill; a party-wide one follows when AllCheck is
                    ' ticked.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a non-settled Receipt (Customers) row in this branch dated
                            ' D-92 shows; a non-settled Receipt dated D-92 is hidden.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, non-settled, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If

                    ' With AllCheck ticked, the party's non-settled rows from all branches replace
                    ' the branch-bound load.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled customer filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled supplier filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource4.Filter = "LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & NinetyOneAbowStart.Text & "'and LedDate <='" & NinetyOneAbowEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' The 61-90 bucket under the Journal-inclusive rule, on BindingSource3.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a Journal row in this branch dated D-70 shows; a Sales
                            ' Return dated D-70 is hidden.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch: D-90 to D-61, only Payment and Purchase
                            ' Return hidden.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free customer filter for D-90 to D-61 with Journal rows kept.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free supplier filter for D-90 to D-61 with Journal rows kept.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the 61-90 bucket, Journal-inclusive.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled Receipt (Customers) row in this branch dated D-61
                            ' shows on the bucket's last day.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, settled, D-90 to D-61.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free settled customer filter, D-90 to D-61.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free settled supplier filter, D-90 to D-61.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled rows for the 61-90 bucket, Journal-inclusive, branch-bound fill
                ' first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Branch-bound non-settled fill; the party-wide fill below replaces it when
                    ' AllCheck is ticked.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a non-settled Journal in this branch dated D-88 shows; a
                            ' non-settled Sales Return dated D-88 is hidden.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, non-settled, D-90 to D-61.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled customer filter, D-90 to D-61.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled supplier filter, D-90 to D-61.
                            Me.LedgerMainTBLBindingSource3.Filter = "LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & SixtyOneToNinetyStart.Text & "'and LedDate <='" & SixtyOneToNinetyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' The 31-60 bucket under the Journal-inclusive rule, on BindingSource2.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a Journal row in this branch dated D-45 shows; the same row
                            ' dated D-30 belongs to 0-30 instead.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch: D-60 to D-31 with only Payment and Purchase
                            ' Return hidden.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free customer filter, D-60 to D-31, Journal rows kept.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free supplier filter, D-60 to D-31, Journal rows kept.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the 31-60 bucket, Journal-inclusive.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled Payment (Suppliers) row in this customer's branch
                            ' dated D-40 shows, because this rule hides only Receipt and Sales
                            ' Return.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, settled, D-60 to D-31.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free settled customer filter, D-60 to D-31.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free settled supplier filter, D-60 to D-31.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled rows for the 31-60 bucket, Journal-inclusive, branch-bound fill
                ' first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Branch-bound non-settled fill, replaced by the party-wide one when AllCheck
                    ' is ticked.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a non-settled Opening row in this branch dated D-59 shows.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, non-settled, D-60 to D-31.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled customer filter, D-60 to D-31.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled supplier filter, D-60 to D-31.
                            Me.LedgerMainTBLBindingSource2.Filter = "LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ThirtyOnetToSixtyStart.Text & "'and LedDate <='" & ThirtyOnetToSixtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' The 0-30 bucket under the Journal-inclusive rule, on BindingSource1.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a Journal row in this branch dated D shows on the bucket's
                            ' last day; one dated after EndDate falls in no bucket.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch: D-30 to D with only Payment and Purchase
                            ' Return hidden.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free customer filter, D-30 to D, Journal rows kept.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free supplier filter, D-30 to D, Journal rows kept.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the 0-30 bucket, Journal-inclusive.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a settled Journal dated D-15 in this branch shows; a
                            ' non-settled one is not in the table after this fill.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, settled, D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free settled customer filter, D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free settled supplier filter, D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled rows for the 0-30 bucket, Journal-inclusive, branch-bound fill
                ' first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Branch-bound non-settled fill, replaced by the party-wide one when AllCheck
                    ' is ticked.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Example: a non-settled Receipt (Customers) row in this branch dated
                            ' D-7 shows; a non-settled Receipt dated D-7 does not.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier, this branch, non-settled, D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled customer filter, D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled supplier filter, D-30 to D.
                            Me.LedgerMainTBLBindingSource1.Filter = "LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & ZeroToThirtyStart.Text & "'and LedDate <='" & ZeroToThirtyEnd.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If

                ' Main range under the Journal-inclusive rule; as in the unticked branch, the
                ' title source is narrowed to the selected branch as well.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        ' Title source narrowed to BranchCombo.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Main customer filter, this branch, StartDate to EndDate, with
                            ' Journal rows kept and only Receipt and Sales Return hidden.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Main supplier filter, this branch, StartDate to EndDate, with only
                            ' Payment and Purchase Return hidden.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        ' Title source still follows BranchCombo on this all-branch path.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free main customer filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free main supplier filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the main range under the Journal-inclusive rule.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        ' Title source narrowed to the selected branch.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Main customer filter, this branch, settled, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Main supplier filter, this branch, settled, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        ' Title source narrowed to BranchCombo.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free settled main customer filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free settled main supplier filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled rows for the main range, Journal-inclusive, branch-bound fill first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    If AllCheck.Checked = False Then
                        ' Title source narrowed inside the AllCheck branch, as in the unticked
                        ' non-settled block.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Main customer filter, this branch, non-settled, hiding only Receipt
                            ' and Sales Return; the later section sets a different expression on
                            ' this same source for this combination.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Main supplier filter, this branch, non-settled, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        ' Title source narrowed to BranchCombo.
                        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled main customer filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled main supplier filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                'aging
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
                ' The aging grids are sorted ascending on their first column here too, after this
                ' branch's filters are in place.
                zeroToThirtyGrid.Sort(zeroToThirtyGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                ThirtyOneToSixtyGrid.Sort(ThirtyOneToSixtyGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                SixtyoneToNinentyGrid.Sort(SixtyoneToNinentyGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                NinetyOneAbowGrid.Sort(NinetyOneAbowGrid.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            End If

            ' Sets the main binding source's filter a second time, after the aging work, with the
            ' same CheckBox1 split. Each assignment here replaces the one made earlier on
            ' LedgerMainTBLBindingSource, so the expression from this section is the one left on
            ' it. This section does not touch ReportTittleBindingSource, whose branch filter from
            ' the earlier section stays, and it does not set any aging filter.
            If CheckBox1.Checked = False Then
                ' If ComboBox1 matches none of the three choices here either, no fill or filter
                ' runs and the totals below are computed over whatever the main grid already
                ' shows.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Same party-and-branch fill as the earlier blocks for this choice; the
                        ' table is loaded again before this filter is set.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Same expression as the main customer filter set earlier in the
                            ' unticked branch, StartDate to EndDate with the five customer
                            ' exclusions.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Same expression as the earlier unticked main supplier filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    ' Branch-free main range, unticked rule.
                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free main customer filter with the five customer exclusions.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free main supplier filter with the five supplier exclusions.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the main range, unticked rule.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Main customer filter, this branch, settled, matching the earlier
                            ' one.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Main supplier filter, this branch, settled, matching the earlier
                            ' one.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party's settled rows from all branches.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free settled main customer filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free settled main supplier filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled main range, unticked rule, branch-bound fill first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Branch-bound non-settled fill, replaced by the party-wide one when AllCheck
                    ' is ticked.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Main customer filter, this branch, non-settled, with the five
                            ' customer exclusions.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Main supplier filter, this branch, non-settled, with the five
                            ' supplier exclusions.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        ' Party's non-settled rows from all branches.
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free non-settled main customer filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled main supplier filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
            Else
                ' Journal-inclusive pass over the main binding source, setting the expression it
                ' keeps for the rest of the handler.
                If ComboBox1.Text = "All Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Same expression as the earlier Journal-inclusive main customer
                            ' filter for this branch.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Same expression as the earlier Journal-inclusive main supplier
                            ' filter for this branch.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerName(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text)
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free Journal-inclusive main customer filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free Journal-inclusive main supplier filter.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Settled rows for the main range, Journal-inclusive.
                If ComboBox1.Text = "Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    If AllCheck.Checked = False Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Main customer filter, this branch, settled, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Main supplier filter, this branch, settled, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Branch-free settled main customer filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free settled main supplier filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
                ' Non-settled main range, Journal-inclusive, branch-bound fill first.
                If ComboBox1.Text = "Non Settled Vouchers" Then
                    Me.Cursor = Cursors.WaitCursor
                    Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Branch-bound non-settled fill, replaced by the party-wide one when AllCheck
                    ' is ticked.
                    Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, BranchCombo.Text, "Non Settled")
                    If AllCheck.Checked = False Then
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Unlike the other customer filters in the ticked branch, this first
                            ' alternative hides Journal, Receipt (Customers) and Payment
                            ' (Suppliers) as well as Receipt and Sales Return, and the Journal
                            ' alternative then lets Journal rows back in. Example: a non-settled
                            ' Journal in this branch dated within StartDate to EndDate shows,
                            ' while a non-settled Receipt (Customers) row on the same day is
                            ' hidden.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Supplier counterpart with only Payment and Purchase Return hidden,
                            ' as in the other ticked supplier filters.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedBranch = '" & BranchCombo.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If

                    If AllCheck.Checked = True Then
                        Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedStatus(Me.DordaFenDBDataSet.LedgerMainTBL, PartyTXT.Text, "Non Settled")
                        If PartyGroupTxt.Text = "Customer" Then
                            ' Same five-type first alternative as the branch-bound non-settled
                            ' customer filter above, without the branch term, followed by the
                            ' Journal and Opening alternatives.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Receipt" & "' and LedVoucherType <> '" & "Sales Return" & "' and LedVoucherType <> '" & "Journal" & "' and LedVoucherType <> '" & "Receipt (Customers)" & "' and LedVoucherType <> '" & "Payment (Suppliers)" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                        If PartyGroupTxt.Text = "Supplier" Then
                            ' Branch-free non-settled main supplier filter, Journal-inclusive.
                            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'and LedLedgerName = '" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "' and LedVoucherType <> '" & "Payment" & "' and LedVoucherType <> '" & "Purchase Return" & "'or LedVoucherType =" & "'Journal'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'or LedVoucherType =" & "'Opening'and LedLedgerName =" & "'" & PartyTXT.Text & "' and LedStatus = '" & "Non Settled" & "'and LedDate >= '" & StartDate.Text & "'and LedDate <='" & EndDate.Text & "'"
                        End If
                    End If
                    Me.Cursor = Cursors.Default
                End If
            End If

            ' Builds a composite format string from the decimal-places text on MdiMainFrm.
            ' Example: if that text is N2, the format becomes {0:N2}; an empty text gives {0:},
            ' which formats with the value's default text.
            Dim DesimalFormat As String = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

            ' The bill column summed depends on the group: index 8 for suppliers, index 7 for
            ' customers. A group other than these two leaves TotBillAmt as it was.
            If PartyGroupTxt.Text = "Supplier" Then
                Dim ToBill As String

                ' ToBill is a String holding 0. Each += with a numeric cell converts the running
                ' text to Double, adds, and stores the sum back as text, so the loop adds numbers
                ' while the cells hold numbers.
                ToBill = 0
                ' Walks the main grid's rows as filtered and sorted at this point, so the total
                ' covers the rows the main filter leaves visible.
                For j As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    ToBill += LedgerMainTBLDataGridView.Rows(j).Cells(8).Value
                Next

                ' The summed text is parsed back with CDbl, formatted with DesimalFormat, then
                ' stripped of commas. Example with format N2 in a culture that groups with commas:
                ' 1234.5 becomes 1,234.50 and then 1234.50.
                TotBillAmt.Text = ToBill
                TotBillAmt.Text = String.Format(DesimalFormat, CDbl(TotBillAmt.Text))
                TotBillAmt.Text = TotBillAmt.Text.Replace(",", String.Empty)
            End If
            If PartyGroupTxt.Text = "Customer" Then
                Dim ToBill As String

                ToBill = 0
                For j As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                    ' Customer bills come from column index 7.
                    ToBill += LedgerMainTBLDataGridView.Rows(j).Cells(7).Value
                Next

                ' Same parse, format and comma strip as the supplier total.
                TotBillAmt.Text = ToBill
                TotBillAmt.Text = String.Format(DesimalFormat, CDbl(TotBillAmt.Text))
                TotBillAmt.Text = TotBillAmt.Text.Replace(",", String.Empty)
            End If

            ' The settled total comes from column index 14 for both groups, with the same
            ' string-accumulator pattern as the bill total.
            Dim ToSett As String

            ToSett = 0
            For j As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                ' Adds the cell at index 14 of each visible main-grid row.
                ToSett += LedgerMainTBLDataGridView.Rows(j).Cells(14).Value
            Next

            TotSettAmt.Text = ToSett
            ' Formatted with the company's decimal format, then commas are removed so the box
            ' holds a plain number.
            TotSettAmt.Text = String.Format(DesimalFormat, CDbl(TotSettAmt.Text))
            TotSettAmt.Text = TotSettAmt.Text.Replace(",", String.Empty)

            Dim ToBal As String

            ToBal = 0
            For j As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                ' The balance total comes from column index 15 of each visible row.
                ToBal += LedgerMainTBLDataGridView.Rows(j).Cells(15).Value
            Next

            TotBalAmt.Text = ToBal
            ' Same format-then-strip sequence as the other two totals.
            TotBalAmt.Text = String.Format(DesimalFormat, CDbl(TotBalAmt.Text))
            TotBalAmt.Text = TotBalAmt.Text.Replace(",", String.Empty)

            'ledger main grid aging

            LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
            ' Panel11 is shown here but hidden again by the settings after the End If, which run
            ' on every path.
            Panel11.Visible = True
            BVSettleDataGridView.Visible = True

            Panel9.Visible = True
            ' Age in days from the row's date in column index 4 to EndDate.Value, written into
            ' column index 29. Example: a row dated 45 days before EndDate gets 45, and a row
            ' dated after EndDate gets a negative number. Because the grid was sorted ascending on
            ' column 4 just before, ages decrease from the first row down.
            Dim i As Integer = 0
            For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
                ' CDate converts the cell at index 4, so that column must hold a value convertible
                ' to a date for each row the loop visits.
                LedgerMainTBLDataGridView.Rows(i).Cells(29).Value = DateDiff(DateInterval.Day, CDate(LedgerMainTBLDataGridView.Rows(i).Cells(4).Value), EndDate.Value)
            Next
        End If
        ' These settings run on every path: after the POS message and Close, and after the full
        ' load. They hide Panel11 and re-apply the grid view, so the visibility they set is the
        ' state the user sees.
        Panel11.Visible = False
        Panel1.Visible = True
        logopnl.Visible = False
        ReportViewer1.Visible = False
        LedgerMainTBLDataGridView.Visible = True
        BVSettleDataGridView.Visible = True
        ' The main grid is docked to fill again, matching the earlier setting.
        LedgerMainTBLDataGridView.Dock = DockStyle.Fill
    End Sub
End Class
