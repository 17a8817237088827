' Shows the standard statement as a local report, keeps the ledger grid and its voucher
' drill-down, and builds a plain-text item summary per ledger row. Printing saves the chosen
' template name to a text file and picks the matching .rdlc file. It stores the report heading for
' the selected branch through ReportTittleBindingSource and its table adapter before the report is
' refreshed. The drill-down and the summary builder both read the ledger grid's current row by
' column index: 6 is the voucher type, 7 the branch and 8 the voucher number.
Partial Public Class StandardStatement
    Inherits System.Windows.Forms.Form

    Private Sub PrintBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintBtn.Click

        ' An empty template only brings up the message form and starts BlinkTimer, which flashes
        ' Button7; the steps below still run.
        If TemplateCmb.Text = "" Then
            MsgForm.MsgLabel.Text = "Please select a template, There is a template list in left corner."
            MsgForm.Show()
            MsgForm.TopMost = True
            BlinkTimer.Enabled = True
        End If




        TotalBtn.Visible = False
        Panel7.Visible = False
        Panel4.Visible = True
        Panel8.Visible = False

        ReportViewer1.Visible = True
        LedgerMainTBLDataGridView.Visible = False

        Panel9.Visible = True
        Panel5.Visible = False
        Panel11.Visible = False

        Dim TextPath As String = My.Application.Info.DirectoryPath
        ' The file has a .dll name but holds plain text, the template name on one line. It is
        ' deleted first and then opened in append mode, so it only ever holds the latest choice.
        Dim Filepath As String = TextPath & "\StandardStatement" & ".dll"
        If System.IO.File.Exists(Filepath) Then
            System.IO.File.Delete(Filepath)
        End If
        Dim Objwriter2 As System.IO.StreamWriter
        Objwriter2 = My.Computer.FileSystem.OpenTextFileWriter(Filepath, True)
        Objwriter2.WriteLine(TemplateCmb.Text)
        Objwriter2.Close()

        ' The file name is the template name with ".rdlc" added.
        ReportViewer1.LocalReport.ReportPath = (My.Application.Info.DirectoryPath + "\Templates\Reports\StatementOfAccountsStd\" + TemplateCmb.Text + ".rdlc")

        ReportViewer1.Visible = True
        LedgerMainTBLDataGridView.Visible = False
        ReportViewer1.Dock = DockStyle.Fill

        ' Both filters match the branch text exactly, so the company row and the report heading
        ' used by the report are the ones for the selected branch.
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"

        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
        RptTittleTextBox1.Text = MoveLbl.Text & " (Head : " & AccountNameLBL.Text & ")"
        RptDateFrmAndToTextBox1.Text = StartDate.Text & " To " & EndDate.Text
        RptBranchTextBox1.Text = BranchCombo.Text
        OpeningBalanceTextBox1.Text = OpBal.Text
        ' Validate commits any edit still pending in the focused control, so the values just set
        ' are what WriteBoundBoxes and EndEdit see.
        Me.Validate()
        ' Mono's EndEdit does not pull the bound boxes into the row, as .NET's does. The row
        ' is put in edit first, or Mono refreshes every box from it on the first value written.
        TryCast(ReportTittleBindingSource.Current, DataRowView)?.BeginEdit()
        WriteBoundBoxes(Me, ReportTittleBindingSource)
        Me.ReportTittleBindingSource.EndEdit()
        ' Update saves every pending change in the data set, not just the heading row, before the
        ' report reads it.
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"
        ' RefreshReport renders again with the new report path and the filtered data.
        ReportViewer1.RefreshReport()


    End Sub
    Private Sub Button5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Each click flips CheckBox2; the Return stops the second test from undoing the first.
        If CheckBox2.Checked = True Then
            CheckBox2.Checked = False
            Return
        End If

        If CheckBox2.Checked = False Then
            CheckBox2.Checked = True
            Return
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        StatementLockFrm.Show()
        StatementLockFrm.TopMost = True
        Return

    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Any error, such as having no current row when nothing is selected, jumps to L0 and ends
        ' the method with no message.
        On Error GoTo L0
        Me.WindowState = FormWindowState.Minimized



        ' These are separate Ifs, not ElseIf. A row whose cell 15 is "Sales" passes this test
        ' whatever type its cell 6 holds.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(15).Value = "Sales" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Cash Memo" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Service Register" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "POS" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Sales Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Purchase Return" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Local Purchase" Then


            ' A voucher opens only when its branch (cell 7) equals the selected branch. Otherwise
            ' a message is shown and the method returns.
            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()


                ' The voucher form gets the voucher type as its title and the voucher number from
                ' cell 8.
                MainTransaction2.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                MainTransaction2.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value


            Else
                MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                MsgForm.Show()
                MsgForm.TopMost = True
                Return
            End If

        End If
        ' Contra, journal and opening vouchers share one journal form, which gets the same title
        ' and number fields.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Contra" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Journal" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Opening" Then


            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                Journalfrm3.MdiParent = MdiMainFrm
                Journalfrm3.Show()
                Journalfrm3.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                Journalfrm3.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value
            Else
                MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                MsgForm.Show()
                MsgForm.TopMost = True
                Return
            End If
        End If


        ' Payments and receipts open in the receipt/payment form, with the same branch check.
        If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Payment" Or LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "Receipt" Then


            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                RecPayFrm.MdiParent = MdiMainFrm
                RecPayFrm.Show()
                RecPayFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                RecPayFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value


            Else
                MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                MsgForm.Show()
                MsgForm.TopMost = True
                Return
            End If
        End If

        If LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value = "JournalAdv" Then


            If LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value = BranchCombo.Text Then
                JournalAdvFrm.MdiParent = MdiMainFrm
                JournalAdvFrm.Show()
                JournalAdvFrm.TittleHead.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value
                JournalAdvFrm.TempVcno.Text = LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value


            Else
                MsgForm.MsgLabel.Text = "Cant Access Other Branches Vouchers"
                MsgForm.Show()
                MsgForm.TopMost = True
                Return
            End If
        End If
L0:
    End Sub
    Private Sub BlinkTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlinkTimer.Tick
        ' Each tick swaps Button7 between black and red. Any other colour turns black on the first
        ' tick.
        If Button7.BackColor = Color.Black Then
            Button7.BackColor = Color.Red
        Else
            Button7.BackColor = Color.Black
        End If
    End Sub
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs)

        Dim i As Integer = 0
        For i = 0 To LedgerMainTBLDataGridView.RowCount - 1
            ' Val reads text up to its first non-numeric character. So "12.5" colours the row
            ' yellow, while an empty cell or "abc" gives 0 and colours it red.
            If Val(LedgerMainTBLDataGridView.Rows(i).Cells(12).Value) = 0 Then
                LedgerMainTBLDataGridView.Rows(i).DefaultCellStyle.BackColor = Color.Red

            Else
                LedgerMainTBLDataGridView.Rows(i).DefaultCellStyle.BackColor = Color.Yellow

            End If
        Next


    End Sub


    Private Sub ToExcel_Click(sender As Object, e As EventArgs) Handles ToExcel.Click
        ExportVisibleColumnsToExcel(LedgerMainTBLDataGridView)
    End Sub
    Private Sub FillByVCNameBranchVcNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByVCNameBranchVcNoToolStripButton.Click
        Try
            ' CInt throws on a non-numeric voucher number, for example an empty box. The Catch
            ' shows that error's message instead of filling the table.
            Me.TransactionsTBLTableAdapter.FillByVCNameBranchVcNo(Me.DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox.Text, MBranchToolStripTextBox.Text, New System.Nullable(Of Integer)(CInt(MInvNoToolStripTextBox.Text)))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Dim Rowcounts As Integer
        ' Rowcount is one more than the number of grid rows, and the loop runs to Rowcount - 1, so
        ' it makes one pass per row. Five rows give passes 1 to 5.
        Rowcounts = LedgerMainTBLDataGridView.RowCount + 1
        ' The loop relies on the grid's current row following the binding source position. It
        ' starts at the first row and moves one row on at the end of each pass.
        LedgerMainTBLBindingSource.MoveFirst()


        For idx As Integer = 1 To Val(Rowcounts) - 1
            ' The connection string is copied from Form1 on every pass before the item lines of
            ' the current ledger row's voucher are loaded.
            TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

            TransactionsTBLTableAdapter.FillByVCNameBranchVcNo(DordaFenDBDataSet.TransactionsTBL, LedgerMainTBLDataGridView.CurrentRow.Cells(6).Value, LedgerMainTBLDataGridView.CurrentRow.Cells(7).Value, LedgerMainTBLDataGridView.CurrentRow.Cells(8).Value)
            ' A voucher without item lines (a journal, receipt or payment) has no details to write.
            If TransactionsTBLDataGridView.CurrentRow Is Nothing Then
                LedgerMainTBLBindingSource.MoveNext()
                Continue For
            End If
            With RichTextBox1
                ' Clear previous content
                .Clear()

                ' === Header Info ===
                .AppendText("Party   : " & Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(2).Value) & Environment.NewLine)
                ' The header fields come from the first item line, because the current row of the
                ' freshly filled grid is used.
                .AppendText("Vc No   : " & Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(1).Value) & Environment.NewLine)
                .AppendText("Ref     : " & Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(3).Value) & Environment.NewLine)
                .AppendText("Branch  : " & Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells(4).Value) & Environment.NewLine)

                .AppendText(Environment.NewLine)

                ' === Table Header ===
                .AppendText("SNo".PadRight(6) & "Item".PadRight(28) & "Qty".PadLeft(8) & "Cost".PadLeft(12) & "Total".PadLeft(12) & Environment.NewLine)
                ' The column widths 6 + 28 + 8 + 12 + 12 add up to 66 characters, so the
                ' 70-character rule is slightly wider than the table.
                .AppendText(New String("-"c, 70) & Environment.NewLine)

                ' === Table Rows ===
                Dim total As Decimal = 0
                For r As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1

                    Dim sno As String = Convert.ToString(TransactionsTBLDataGridView.Rows(r).Cells(5).Value)
                    Dim item As String = Convert.ToString(TransactionsTBLDataGridView.Rows(r).Cells(6).Value)


                    Dim qty = TransactionsTBLDataGridView.Rows(r).Cells(7).Value
                    Dim cost = TransactionsTBLDataGridView.Rows(r).Cells(8).Value
                    Dim totCell = TransactionsTBLDataGridView.Rows(r).Cells(9).Value


                    ' grand total
                    If IsNumeric(totCell) Then total += Convert.ToDecimal(totCell)

                    ' trim long item names
                    Dim shortItem As String = item
                    ' A name longer than 25 characters becomes its first 25 characters plus an
                    ' ellipsis, 26 in all. That still fits the 28-character item column.
                    If shortItem.Length > 25 Then shortItem = shortItem.Substring(0, 25) & "…"

                    ' show empty cells as "0"
                    Dim sQty = If(qty Is Nothing, "0", TransactionsTBLDataGridView.Rows(r).Cells(7).FormattedValue.ToString())
                    Dim sCost = If(cost Is Nothing, "0", TransactionsTBLDataGridView.Rows(r).Cells(8).FormattedValue.ToString())
                    Dim sTot = If(totCell Is Nothing, "0", TransactionsTBLDataGridView.Rows(r).Cells(9).FormattedValue.ToString())

                    .AppendText(sno.PadRight(6) & shortItem.PadRight(28) & sQty.PadLeft(8) & sCost.PadLeft(12) & sTot.PadLeft(12) & Environment.NewLine)

                Next

                ' === Footer ===
                .AppendText(New String("="c, 70) & Environment.NewLine)
                ' The grand total always has three decimals. Totals of 12.5 and 3 print as 15.500,
                ' right-aligned in 12 characters.
                .AppendText("TOTAL :" & total.ToString("0.000").PadLeft(12) & Environment.NewLine)
                .AppendText(New String("="c, 70) & Environment.NewLine)

            End With

            ' Send to grid cell
            LedgerMainTBLDataGridView.CurrentRow.Cells(11).Value = RichTextBox1.Text
            ' The finished text goes into cell 11 of the same ledger row. Moving next sets up the
            ' next pass and is also done when a voucher is skipped.
            LedgerMainTBLBindingSource.MoveNext()
        Next
    End Sub
End Class
