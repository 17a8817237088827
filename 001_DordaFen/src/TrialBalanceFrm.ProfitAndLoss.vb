' Builds a profit and loss statement in the AccTBtbl grid from per-ledger totals, and handles the
' report header, template and permission steps around it. ViewReport_Click clears the grid, calls
' OpeningStockBtn_Click, saves the report title row for the branch and hides the viewer;
' Button4_Click later loads a chosen template and shows it. PLBtn_Click walks the ledger heads
' twice through LedgerHeadTblBindingSource, each time filtering LedgerMainTBLBindingSource to one
' ledger and summing its entries: first for direct income and expenses up to Gross Profit, then
' for indirect ones down to Net Profit. Both halves write to the same grid, and later totals are
' sums over every row already written, so the order of rows matters. Timer1 runs one permission
' check and closes the form when the package or the user's permission bars it.
Partial Public Class TrialBalanceFrm
    Inherits System.Windows.Forms.Form

    Private Sub PLBtn_Click(sender As Object, e As EventArgs) Handles PLBtn.Click
        ' The handler covers only the clearing loop. It is turned off at ClearDone, so an error
        ' in the report build below is raised to the caller.
        On Error GoTo ClearDone


        ' Runs Count - 1 times, each time removing the top row, so only the last row of the grid
        ' is left.
        For c As Integer = 0 To AccTBtblDataGridView.Rows.Count - 2
            AccTBtblDataGridView.Rows.RemoveAt(0)
        Next


ClearDone:
        On Error GoTo 0
        ' Column 6 holds the difference figure on the Gross Profit and Net Profit rows.
        AccTBtblDataGridView.Columns(6).Visible = True
        ' Starting i at 1 and looping while i < RowCount + 1 gives one pass per ledger head row,
        ' stepping the binding source down from the first row.
        Dim LastRowNo As Integer = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()

        Dim cP As String
        Dim cPassign As String
        Dim DP As String
        Dim DPassign As String

        Dim i As Integer = 1
        Do While i < Val(LastRowNo)
            ' Narrows the ledger entries to this head's name, the chosen branch and the date
            ' range. Single quotes in the name and branch are doubled so the filter expression
            ' stays valid. The dates are compared as the text shown in StartDate and EndDate.
            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + Replace(CStr(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") + "'and LedBranch ='" + Replace(BranchCombo.Text, "'", "''") + "'"

            ' Cells 12 and 13 of the filtered entries are summed as debit and credit totals; a
            ' filter that matches nothing leaves both at 0.
            DP = 0
            For c As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                DP = DP + LedgerMainTBLDataGridView.Rows.Item(c).Cells(12).Value
            Next
            DPassign = DP

            cP = 0
            For c As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                cP = cP + LedgerMainTBLDataGridView.Rows.Item(c).Cells(13).Value
            Next
            cPassign = cP

            ' The net balance is debit minus credit, written back onto the ledger head row, e.g.
            ' debits 1200 and credits 1500 give -300.
            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = Val(DPassign) - Val(cPassign)


            Dim LastInsertedAmt As String = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            Dim LastInsertedAmt1 As String = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            ' A leading minus marks a credit balance, and stripping it gives the amount to post,
            ' so -300 becomes 300.
            Dim StrChk As String = Microsoft.VisualBasic.Left(LastInsertedAmt, 1)

            If StrChk = "-" Then
                Dim testValue As String = LastInsertedAmt1
                Dim newString As String = Replace(testValue, "-", "")

                LastInsertedAmt1 = newString
            End If

            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Direct Income" Then
                ' Heads whose balance is "0" get no row. A debit balance goes to column 4 and a
                ' credit balance to column 5, with "0" on the other side; cell 3 carries the
                ' head's cell 1 value beside its name.
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value


                    If StrChk = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = LastInsertedAmt1
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = LastInsertedAmt1
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
            End If

            ' Posted the same way as Direct Income, so rows from both groups mix in ledger-head
            ' order.
            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Direct Expenses" Then
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value


                    If StrChk = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = LastInsertedAmt1
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = LastInsertedAmt1
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
            End If


            LedgerHeadTblBindingSource.MoveNext()
            i += 1
        Loop

        ' Opening stock is posted as a debit and closing stock as a credit, taken as typed in
        ' their text boxes.
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Opening Stock"
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = OpeningStk.Text
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Closing Stock"
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = ClosingStk.Text


        Dim DPST As String
        DPST = 0
        ' These totals cover every row written so far: the direct heads plus both stock rows.
        For c As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            DPST = DPST + AccTBtblDataGridView.Rows.Item(c).Cells(4).Value
        Next
        Dim DhPST As String
        DhPST = DPST

        Dim CPST As String
        CPST = 0
        For c As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            CPST = CPST + AccTBtblDataGridView.Rows.Item(c).Cells(5).Value
        Next
        Dim ChPST As String
        ChPST = CPST

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Gross Profit"
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(DPST)
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(CPST)
        ' Column 6 is credit minus debit, e.g. 6000 - 5000 = 1000.
        AccTBtblDataGridView.CurrentRow.Cells(6).Value = Val(CPST) - Val(DPST)

        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White


        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""

        LedgerHeadTblBindingSource.MoveFirst()


        Dim PLDRCR As String
        ' Recomputed from the same totals as the Gross Profit row's column 6.
        PLDRCR = Val(CPST) - Val(DPST)

        ' The gross figure is carried down once. A positive figure goes to column 5 as Gross
        ' Profit. A negative one goes to column 4 as Gross Loss as a positive figure, e.g. 800.
        ' Zero adds no row.
        If Val(PLDRCR) > 0 Then
            AccTBtblBindingSource.AddNew()
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Gross Profit"
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = 0
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(PLDRCR)
        End If

        If Val(PLDRCR) < 0 Then
            AccTBtblBindingSource.AddNew()
            AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Gross Loss"
            AccTBtblDataGridView.CurrentRow.Cells(4).Value = -Val(PLDRCR)
            AccTBtblDataGridView.CurrentRow.Cells(5).Value = 0
        End If

        Dim LastRowNo2 As Integer = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()

        Dim cP2 As String
        Dim cPassign2 As String
        Dim DP2 As String
        Dim DPassign2 As String

        Dim i2 As Integer = 1
        Do While i2 < Val(LastRowNo2)
            ' Same filter, summing and sign handling as the first pass, now posting only Indirect
            ' Expenses and Indirect Income heads below the carried-down gross figure.
            Me.LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + Replace(CStr(LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value), "'", "''") + "'and LedBranch ='" + Replace(BranchCombo.Text, "'", "''") + "'"

            DP2 = 0
            For c As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                DP2 = DP2 + LedgerMainTBLDataGridView.Rows.Item(c).Cells(12).Value
            Next
            DPassign2 = DP2

            cP2 = 0
            For c As Integer = 0 To LedgerMainTBLDataGridView.RowCount - 1
                cP2 = cP2 + LedgerMainTBLDataGridView.Rows.Item(c).Cells(13).Value
            Next
            cPassign2 = cP2

            LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value = Val(DPassign2) - Val(cPassign2)


            Dim LastInsertedAmt As String = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            Dim LastInsertedAmt1 As String = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            Dim StrChk As String = Microsoft.VisualBasic.Left(LastInsertedAmt, 1)

            If StrChk = "-" Then
                Dim testValue As String = LastInsertedAmt1
                Dim newString As String = Replace(testValue, "-", "")

                LastInsertedAmt1 = newString
            End If

            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Indirect Expenses" Then
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value


                    If StrChk = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = LastInsertedAmt1
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = LastInsertedAmt1
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
            End If

            If LedgerHeadTblDataGridView.CurrentRow.Cells(4).Value = "Indirect Income" Then
                If LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value <> "0" Then
                    AccTBtblBindingSource.AddNew()
                    AccTBtblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
                    AccTBtblDataGridView.CurrentRow.Cells(3).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(1).Value


                    If StrChk = "-" Then
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = "0"
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = LastInsertedAmt1
                    Else
                        AccTBtblDataGridView.CurrentRow.Cells(4).Value = LastInsertedAmt1
                        AccTBtblDataGridView.CurrentRow.Cells(5).Value = "0"
                    End If
                End If
            End If

            LedgerHeadTblBindingSource.MoveNext()
            i2 += 1
        Loop

        Dim DPOTHER As String
        DPOTHER = 0
        ' These sums run over the whole grid, so they count the direct section twice: once in its
        ' own rows and once in the Gross Profit total row.
        For c As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            DPOTHER = DPOTHER + AccTBtblDataGridView.Rows.Item(c).Cells(4).Value
        Next
        Dim DhPOTHER As String
        DhPOTHER = DPOTHER

        Dim CPOTHER As String
        CPOTHER = 0
        For c As Integer = 0 To AccTBtblDataGridView.RowCount - 1
            CPOTHER = CPOTHER + AccTBtblDataGridView.Rows.Item(c).Cells(5).Value
        Next
        Dim ChPOTHER As String
        ChPOTHER = CPOTHER

        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = ""
        AccTBtblBindingSource.AddNew()
        AccTBtblDataGridView.CurrentRow.Cells(2).Value = "Net Profit"
        ' Subtracting DPST and CPST twice removes both copies, leaving the carried-down gross row
        ' and the indirect heads. E.g. direct debits 5000 and credits 6000 carry down a Gross
        ' Profit of 1000; with indirect expenses 400 and indirect income 100, debit is 10400 -
        ' 10000 = 400, credit is 13100 - 12000 = 1100, and net profit is 700.
        AccTBtblDataGridView.CurrentRow.Cells(4).Value = Val(DPOTHER) - Val(DPST) - Val(DPST)
        AccTBtblDataGridView.CurrentRow.Cells(5).Value = Val(CPOTHER) - Val(CPST) - Val(CPST)
        AccTBtblDataGridView.CurrentRow.Cells(6).Value = AccTBtblDataGridView.CurrentRow.Cells(5).Value - AccTBtblDataGridView.CurrentRow.Cells(4).Value
        ' The same net figure goes to NetProfitTxt; a loss comes out negative.
        NetProfitTxt.Text = AccTBtblDataGridView.CurrentRow.Cells(5).Value - AccTBtblDataGridView.CurrentRow.Cells(4).Value

        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal
        AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White


        ' Leaves the ledger head list on its first row and clears the wait cursor that
        ' ViewReport_Click sets.
        LedgerHeadTblBindingSource.MoveFirst()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles ViewReport.Click
        Cursor = Cursors.WaitCursor

        ' Set to the day before the period starts, before OpeningStockBtn_Click is called below.
        OpeningstkLastDate.Value = StartDate.Value.AddDays(-1)

        ' Same clearing as in PLBtn_Click: an error while removing rows skips the rest of the
        ' loop, and error trapping is then turned off.
        On Error GoTo ClearDone


        For c As Integer = 0 To AccTBtblDataGridView.Rows.Count - 2
            AccTBtblDataGridView.Rows.RemoveAt(0)
        Next


ClearDone:
        On Error GoTo 0
        OpeningStockBtn_Click(sender, e)

        ' Both filters use the branch shown on the main form, with single quotes doubled.
        CompanyTBLBindingSource.Filter = "ComBranch = '" + Replace(MdiMainFrm.branchlbl.Text, "'", "''") + "'"
        ReportTittleBindingSource.Filter = "RptBranch = '" + Replace(MdiMainFrm.branchlbl.Text, "'", "''") + "'"
        RptTittleTextBox.Text = HedderLabel.Text
        RptDateFrmAndToTextBox.Text = StartDate.Text + " To " + EndDate.Text
        RptBranchTextBox.Text = MdiMainFrm.branchlbl.Text
        ' Validate and EndEdit commit the title, date range and branch into the bound ReportTittle
        ' row before the table adapter writes the data set back to the database.
        Me.Validate()
        Me.ReportTittleBindingSource.EndEdit()
        Me.ReportTittleTableAdapter.Update(Me.DordaFenDBDataSet)

        ' The viewer stays hidden until Button4_Click loads a template.
        PictureBox1.Visible = False
        ReportViewer1.Visible = False


    End Sub
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)


    End Sub

    Private Sub MoreTemplate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles MoreTemplate.LinkClicked
        ' MousePosition is in screen coordinates, which is what this Show overload takes.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If TemplateCmb.Text = "" Then
            MsgBox("Please select a template")
            Exit Sub
        End If
        ' The template name is the combo text plus ".rdlc", looked up under the program
        ' folder.
        ReportViewer1.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdlc"
        ' The path is set before refreshing so that the viewer renders the chosen template.
        ReportViewer1.RefreshReport()

        ReportViewer1.Visible = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Narrows the main form's permission list to the current user and this form's header text,
        ' so CurrentRow below is that user's permission row for this report, if one exists.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + MdiMainFrm.UserLBL.Text + "'and PVoucher ='" + HedderLabel.Text + "'"
        If MdiMainFrm.PackageLBL.Text = "POS" Then
            Timer1.Enabled = False
            MsgBox("For accessing this feature, Required to upgrade your package.")
            Me.Close()
        ElseIf MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Timer1.Enabled = False
            Me.Close()
        End If
        ' The timer ends up off after the first tick in every case, so the check runs once each
        ' time the timer is enabled.
        If Timer1.Enabled = True Then
            Timer1.Enabled = False
        End If
    End Sub
End Class
