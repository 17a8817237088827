' Runs the point-of-sale buttons and menu items of the main transaction form. Most handlers just
' show a companion form and set it topmost. The quantity, price, discount, note and history
' actions work on the current row of TransactionsTBLDataGridView and do nothing when that grid is
' empty. Both quantity buttons read the current row of VoucherSettingTBLDataGridView to choose
' which cell to change, then call CalculateValues and return focus to SearchText2. The drawer
' button takes a printer name from a text file next to the executable and prints one small page to
' that printer.
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports Microsoft.VisualBasic.Devices
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO
Imports com.google.zxing
Imports System.Drawing.Imaging

Partial Public Class MainTransaction2
    Inherits System.Windows.Forms.Form

    Private Sub TransactionsTBLDataGridView_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransactionsTBLDataGridView.GotFocus
        ' Whenever the grid gains focus, the quantity display shows this prompt text in place of a
        ' value.
        QtyDisplay.Text = "<  Click"
    End Sub

    Private Sub Panel5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel5.Paint

    End Sub

    Private Sub Panel20_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel20.Paint

    End Sub
    Private Sub MenuMainBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuMainBtn.Click
        MenuPnl.BringToFront()
        MenuPnl.Dock = DockStyle.Fill
        ' The menu button gets the lighter shade and the other four navigation buttons get the
        ' darker base colour, so only one button looks selected.
        btnproductlist.BackColor = Color.FromArgb(89, 15, 56)
        ScanBtnBr.BackColor = Color.FromArgb(89, 15, 56)
        TypeSearchBTN.BackColor = Color.FromArgb(89, 15, 56)
        MenuMainBtn.BackColor = Color.FromArgb(127, 69, 100)
        BatchSelBtn.BackColor = Color.FromArgb(89, 15, 56)
    End Sub

    Private Sub MenuPnl_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MenuPnl.Paint

    End Sub
    Private Sub ProductPOSBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductPOSBtn.Click
        ProductListFrm.TopMost = True
        ProductListFrm.Show()
    End Sub

    Private Sub CategoryPOSBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CategoryPOSBtn.Click
        CategoryList.TopMost = True
        CategoryList.Show()
    End Sub
    Private Sub CustomerPOSBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomerPOSBtn.Click

        ' The shared label on MdiMainFrm is set before the form is shown, so it already holds
        ' "Customers" when PartyHead opens; the employee button below does the same with
        ' "Employees".
        MdiMainFrm.VCTemp.Text = "Customers"
        PartyHead.TopMost = True
        PartyHead.Show()

    End Sub

    Private Sub EmployeePOSBtn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeePOSBtn2.Click
        MdiMainFrm.VCTemp.Text = "Employees"
        LedgerHead.TopMost = True
        LedgerHead.Show()
    End Sub

    Private Sub EmployeePOSBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EmployeePOSBtn.Click
        ' Concatenating with an empty string turns a Nothing cell into text, so an unset value
        ' counts as not "Yes". Both branches set ChoseLBL to "Main" and show the form topmost;
        ' only the visibility of Panel1 depends on this setting.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(106).Value & "" = "Yes" Then

            EmployeeSelection.ChoseLBL.Text = "Main"
            EmployeeSelection.Panel1.Visible = True
            EmployeeSelection.Show()
            EmployeeSelection.TopMost = True
        Else
            EmployeeSelection.ChoseLBL.Text = "Main"
            EmployeeSelection.Panel1.Visible = False
            EmployeeSelection.Show()
            EmployeeSelection.TopMost = True
        End If

    End Sub

    Private Sub GrpMOP_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrpMOP.Enter

    End Sub


    Private Sub QtyPleisBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QtyPleisBtn.Click


        ' For "Physical Stock" vouchers the counted quantity sits in cell 114; every other voucher
        ' type uses cell 28. For example, a cell holding "3" becomes 4, and an empty cell becomes
        ' 1 because Val of an empty value is 0.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then

            ' With no rows CurrentRow is Nothing, so the guard keeps the branch from reading it.
            If TransactionsTBLDataGridView.RowCount = "0" Then

            Else

                ' Moving CurrentCell first puts the grid's selection on the quantity column being
                ' changed, before CalculateValues runs.
                TransactionsTBLDataGridView.CurrentCell = TransactionsTBLDataGridView.CurrentRow.Cells(114)
                TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(114).Value) + 1

                CalculateValues()
                SearchText2.Focus()

            End If
        Else


            If TransactionsTBLDataGridView.RowCount = "0" Then

            Else

                TransactionsTBLDataGridView.CurrentCell = TransactionsTBLDataGridView.CurrentRow.Cells(28)
                TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value) + 1

                CalculateValues()
                SearchText2.Focus()

            End If
        End If

    End Sub
    Private Sub QtyNegBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QtyNegBtn.Click
        ' Same column choice as the plus button. No lower bound is applied, so a quantity of 0
        ' becomes -1.
        If VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then

            If TransactionsTBLDataGridView.RowCount = "0" Then

            Else

                TransactionsTBLDataGridView.CurrentCell = TransactionsTBLDataGridView.CurrentRow.Cells(114)
                TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(114).Value) - 1

                CalculateValues()
                SearchText2.Focus()

            End If
        Else
            If TransactionsTBLDataGridView.RowCount = "0" Then

            Else

                TransactionsTBLDataGridView.CurrentCell = TransactionsTBLDataGridView.CurrentRow.Cells(28)
                TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(28).Value) - 1

                CalculateValues()
                SearchText2.Focus()

            End If
        End If

    End Sub


    Private Sub PriceBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceBtn.Click


        If TransactionsTBLDataGridView.RowCount = "0" Then


        Else
            ' RadioButton2 is made visible only after the form is shown.
            RatePOSFrm.Show()
            RatePOSFrm.RadioButton2.Visible = True
            RatePOSFrm.TopMost = True

        End If


    End Sub

    Private Sub NotesBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotesBtn.Click

        If TransactionsTBLDataGridView.RowCount = "0" Then


        Else
            ' The product name from cell 15 of the current row is copied into the note form so the
            ' note is tied to the right item.
            NoteFrm2.ItemNameTxt.Text = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
            NoteFrm2.TopMost = True
            NoteFrm2.Show()

        End If

    End Sub
    Private Sub AppSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AppSettings.Click

        ApplicationSettingsFrm.Show()
        ApplicationSettingsFrm.TopMost = True
    End Sub

    Private Sub UserAccBtm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserAccBtm.Click
        ' Only the exact role text "User" is refused; any other value in UserRollLbl opens the
        ' accounts form.
        If MdiMainFrm.UserRollLbl.Text = "User" Then
            MsgBox("Only Admin Can Access User Accounts")
        Else
            UserAccount2.Show()
            UserAccount2.TopMost = True
        End If

    End Sub

    Private Sub MinimizeBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinimizeBtn.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub VatRptBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VatRptBtn.Click
        TaxFrm.Show()
        TaxFrm.TopMost = True
    End Sub

    Private Sub KBD_Btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KBD_Btn.Click
        ' Starts the Windows on-screen keyboard from its fixed system path, then puts focus back
        ' on the search box so typing goes there.
        Process.Start("C:\Windows\System32\OSK.EXE")
        SearchText2.Focus()
    End Sub

    Private Sub DiscountBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountBTN.Click
        If TransactionsTBLDataGridView.RowCount = "0" Then
        Else

            ' The discount form is preset to a discount on the whole total, and both of its radio
            ' buttons are made visible.
            DiscountPOSFrm.Show()
            DiscountPOSFrm.TopMost = True
            DiscountPOSFrm.ComboBox2.Text = "Discount on Total"
            DiscountPOSFrm.RadioButton1.Visible = True
            DiscountPOSFrm.RadioButton2.Visible = True
        End If
    End Sub

    Private Sub AccountSummaryBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccountSummaryBtn.Click
        AccountsSummaryFrm.TopMost = True
        AccountsSummaryFrm.Show()
    End Sub

    Private Sub ReceiptBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReceiptBtn.Click
        ' The title is set and ActLBL is cleared before the form is shown, so no text from an
        ' earlier use of the form is left in ActLBL.
        RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"

        RecPayPartyFrm.ActLBL.Text = ""
        RecPayPartyFrm.Show()
        RecPayPartyFrm.TopMost = True

    End Sub

    Private Sub SOABtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SOABtn.Click
        StatementOfAccSelectorFRm.TopMost = True
        StatementOfAccSelectorFRm.Show()
    End Sub

    Private Sub StockRequestBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StockRequestBtn.Click
        StockTransferRequestDashboardFrm.Show()
        StockTransferRequestDashboardFrm.TopMost = True
    End Sub
    Private Sub OpenDrawer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenDrawer.Click
        ' Define a variable to store the printer name
        Dim defaultPrinter As String = ""

        ' The first Try only loads the printer name. A missing file or a read error shows a
        ' message and returns at once, so nothing is printed and focus is not moved.
        Try
            ' Determine the application directory
            Dim appPath As String = My.Application.Info.DirectoryPath
            ' Concatenate the filename to the application directory
            Dim fileName As String = appPath & "\QuickPrinter1.dll"

            ' Check if the printer config file exists
            If IO.File.Exists(fileName) Then
                ' Read the default printer name from the file
                Using reader As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fileName)
                    ' Only the first line of the file is used, read as plain text despite the .dll
                    ' extension. An empty file makes ReadLine return Nothing, and the Trim below
                    ' then throws; the second Catch reports that as a printing failure.
                    defaultPrinter = reader.ReadLine()
                End Using
            Else
                MessageBox.Show("Printer config file not found.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
        Catch ex As Exception
            MsgBox("Error loading default printer: " & ex.Message, MsgBoxStyle.Critical, "Error")
            Return
        End Try

        Try
            ' Trim the printer name and check if it exists
            Dim printerName As String = defaultPrinter.Trim()
            ' The trimmed name must exactly match one of the installed printer names; a match that
            ' differs only in case does not count.
            If Not PrinterSettings.InstalledPrinters.Cast(Of String).Contains(printerName) Then
                MessageBox.Show("Printer not found. Please check the printer name: " & printerName, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' Create the print document
            Using printDoc As New PrintDocument()
            printDoc.PrinterSettings.PrinterName = printerName

            ' Add a minimal print page event handler
            printDoc.PrintController = New StandardPrintController()
            ' The handler draws a single dot at (100, 100) so the page has content. The
            ' StandardPrintController set above sends the job without the usual progress dialog.
            AddHandler printDoc.PrintPage, Sub(s, ev)
                                               ' Print a minimal character to avoid potential issues
                                               Using font As New Font("Arial", 12)
                                               ev.Graphics.DrawString(".", font, Brushes.Black, 100, 100)
                                               End Using
                                           End Sub

            ' Send the print job (this will open the drawer)
            printDoc.Print()
            End Using
        Catch ex As Exception
            MessageBox.Show("Printing failed: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Reached after a successful print or a caught printing error, but not after the early
        ' returns above.
        SearchText2.Focus()
    End Sub

    Private Sub PreviousDealsTransantionsHistoryToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreviousDealsTransantionsHistoryToolStripMenuItem.Click

        ' Previous deals apply to a grid item, so an empty grid shows a message instead of opening
        ' the history form.
        If TransactionsTBLDataGridView.RowCount = "0" Then
            MsgBox("Please Select An Item........")
        Else
            ' The wait cursor covers only the time Show takes to load the history form and is
            ' reset right after.
            Me.Cursor = Cursors.WaitCursor
            PrevDealsFrm.Show()
            PrevDealsFrm.TopMost = True
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub EnableDisableColumnsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableDisableColumnsToolStripMenuItem.Click
        ' Opens the column settings form for the transactions grid on top of the other windows.
        TransactionsColumnWidthSettings.Show()
        TransactionsColumnWidthSettings.TopMost = True

    End Sub
End Class
