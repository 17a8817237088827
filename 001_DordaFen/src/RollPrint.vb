' Prints a roll receipt for the voucher open in MainTransaction2 on up to two printers picked from
' combo boxes. Load points the table adapters at MdiMainFrm's connection string, fills and filters
' the voucher, line and header tables, and reformats the total boxes. It then chains Button2_Click
' and Button4_Click to restore the printer names last saved in thermal1.dll and thermal2.dll.
' Button1_Click saves both names back, runs PrintDocument1 once per printer, then closes the form
' and starts a timer on MainTransaction2 or MenueFrm. PrintDocument1_PrintPage draws header, grid
' rows and totals at fixed positions, keeping a Static row cursor that returns to zero at the end
' of each job.
Imports System.Drawing.Printing
Imports System.IO
Public Class RollPrint
    Private Sub RollPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Every adapter must get the main form's connection string before the Fill calls below, or
        ' the fills run against whatever connection the adapter was built with.
        TransactionsTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        CompanyTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text

        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        If MainTransaction2.Visible = True Then
            ' CInt runs before any error handler is set in this method, so a non-numeric voucher
            ' number makes the conversion throw out of Load.
            Me.TransactionSingleTBLTableAdapter.FillByMSInvNo(Me.DordaFenDBDataSet.TransactionSingleTBL, CInt(MainTransaction2.VcNoTxt.Text))
            Me.TransactionsTBLTableAdapter.FillByMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, CInt(MainTransaction2.VcNoTxt.Text))

        End If
        If MainTransaction2.Visible = True Then
            ' The filters narrow the rows already filled to this voucher's name, number, branch
            ' and stock location. Only lines with MPrint = 'Yes' stay in the grid that PrintPage
            ' walks.
            Me.TransactionsTBLBindingSource.Filter = "MVoucherName = '" & MainTransaction2.TittleHead.Text & "'" & "and MInvNo ='" & MainTransaction2.VcNoTxt.Text & "'" & "and MBranch ='" & MdiMainFrm.branchlbl.Text & "'and MStkLocation ='" & MainTransaction2.StkLocCombo.Text & "'" & "and MPrint ='Yes'"
            Me.TransactionSingleTBLBindingSource.Filter = "MSVoucherName = '" & MainTransaction2.TittleHead.Text & "'" & "and MSInvNo ='" & MainTransaction2.VcNoTxt.Text & "'" & "and MSBranch ='" & MdiMainFrm.branchlbl.Text & "'"
            ' The voucher-setting and company tables are cut down to the rows for this voucher
            ' name and the current branch.
            Me.VoucherSettingTBLBindingSource.Filter = "VoucherName = '" & MainTransaction2.TittleHead.Text & "'" & "and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
            Me.CompanyTBLBindingSource.Filter = "ComBranch = '" & MdiMainFrm.branchlbl.Text & "'"
        End If
        DefaultPrinterComboBox.Items.Clear()          'default printer
        For Each printer As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            DefaultPrinterComboBox.Items.Add(printer)
        Next

        DefaultPrinter2ComboBox.Items.Clear()          'default printer
        For Each printer As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            DefaultPrinter2ComboBox.Items.Add(printer)
        Next

        Dim sf As String
        ' From here on a failed statement is skipped and the next one runs. An empty or
        ' non-numeric total box makes CDbl fail, so that box simply keeps its old text.
        On Error Resume Next
        ' The decimal-places setting becomes the format specifier. For example "N2" gives
        ' "{0:N2}", and in en-US 1234.5 formats as "1,234.50".
        sf = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        MSGrandTotalTextBox.Text = String.Format(sf, CDbl(MSGrandTotalTextBox.Text))
        ' Removing the current culture's group separator turns "1,234.50" into "1234.50", so the
        ' figure prints without separators.
        MSGrandTotalTextBox.Text = MSGrandTotalTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        MSDiscountTotalTextBox.Text = String.Format(sf, CDbl(MSDiscountTotalTextBox.Text))
        MSDiscountTotalTextBox.Text = MSDiscountTotalTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        MSTaxableAmtTotalTextBox.Text = String.Format(sf, CDbl(MSTaxableAmtTotalTextBox.Text))
        MSTaxableAmtTotalTextBox.Text = MSTaxableAmtTotalTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        MSNonTaxableValueTextBox.Text = String.Format(sf, CDbl(MSNonTaxableValueTextBox.Text))
        MSNonTaxableValueTextBox.Text = MSNonTaxableValueTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        MSTaxTotalTextBox.Text = String.Format(sf, CDbl(MSTaxTotalTextBox.Text))
        MSTaxTotalTextBox.Text = MSTaxTotalTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        MSNetTotalTextBox.Text = String.Format(sf, CDbl(MSNetTotalTextBox.Text))
        MSNetTotalTextBox.Text = MSNetTotalTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        MSCollectedAmtTextBox.Text = String.Format(sf, CDbl(MSCollectedAmtTextBox.Text))
        MSCollectedAmtTextBox.Text = MSCollectedAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        MSBalanceAmtTextBox.Text = String.Format(sf, CDbl(MSBalanceAmtTextBox.Text))
        MSBalanceAmtTextBox.Text = MSBalanceAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
ErrH:
        ' Load always ends by restoring the remembered printer names; Button2_Click then calls
        ' Button4_Click for the second printer.
        Button2_Click(sender, e)

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim path As String = My.Application.Info.DirectoryPath
        Dim strFile As String = path & "\thermal1.dll"
        ' The old file is deleted before it is opened in append mode, so the file holds only the
        ' newest printer name on its single line.
        If System.IO.File.Exists(strFile) = True Then
            System.IO.File.Delete(strFile)
        End If
        ' Create or open the file for write
        Dim sw As System.IO.StreamWriter
        sw = My.Computer.FileSystem.OpenTextFileWriter(strFile, True)
        ' Write new info to line 1
        sw.WriteLine(Me.DefaultPrinterComboBox.Text)
        sw.Close()

        Dim path2 As String = My.Application.Info.DirectoryPath
        Dim strFile2 As String = path2 & "\thermal2.dll"
        If System.IO.File.Exists(strFile2) = True Then
            System.IO.File.Delete(strFile2)
        End If
        ' Create or open the file for write
        Dim sw2 As System.IO.StreamWriter
        sw2 = My.Computer.FileSystem.OpenTextFileWriter(strFile2, True)
        ' Write new info to line 1
        sw2.WriteLine(Me.DefaultPrinter2ComboBox.Text)
        sw2.Close()

        If Not (Me.DefaultPrinterComboBox.Text Is Nothing) Then
            ' If printing to the first printer fails, control jumps to Err1 and the second printer
            ' is still tried. On success, execution falls through to Err1 anyway, so both printers
            ' print in turn.
            On Error GoTo Err1
            PrintDialog1.PrinterSettings.PrinterName = DefaultPrinterComboBox.Text
            PrintDocument1.DefaultPageSettings.Landscape = False
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
Err1:
            ' On Error GoTo -1 clears the active error state. Without it, the new handler below
            ' would not take effect after a failure on the first printer, and a second failure
            ' would escape this method.
            On Error GoTo -1
            On Error GoTo Err2
            PrintDialog1.PrinterSettings.PrinterName = DefaultPrinter2ComboBox.Text
            PrintDocument1.DefaultPageSettings.Landscape = False
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' PrintDocument1 is printed twice with the same PrintPage handler, which relies on the
            ' Static row cursor having been reset to 0 at the end of the first job.
            PrintDocument1.Print()
' Err2 is reached both after a successful second print and after an error in it, so the form
' always closes here.
Err2:
            Me.Close()
            ' ClearAllPools discards the pooled SqlClient connections this form's adapters used.
            System.Data.SqlClient.SqlConnection.ClearAllPools()
            If MainTransaction2.Visible = True Then
                ' With Alter checked, MainTransaction2 is closed and MenueFrm's timer is started;
                ' otherwise MainTransaction2 stays open and its VoucherChaingeTimer is started.
                If MainTransaction2.Alter.Checked = True Then
                    MainTransaction2.Close()
                    MenueFrm.Timer1.Enabled = True

                Else
                    MainTransaction2.VoucherChaingeTimer.Enabled = True
                End If
            End If
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Only two exact template names produce output. With any other TemplateTxt value, the page
        ' is sent with nothing drawn on it.
        If TemplateTxt.Text = "Quick Roll Invoice 01" Then
            ' An error inside the first template jumps to ErrH, which then goes on to the second
            ' template's check.
            On Error GoTo ErrH

            Dim grid As DataGridView = TransactionsTBLDataGridView
            ' Static keeps the index of the next grid row to draw across PrintPage calls. A page
            ' that overflows resumes the next page from this row.
            Static currentRow As Integer
            Dim yPos As Single
            Dim newPageRowNumber As Integer = 0

            'set up string formatting for printing
            Dim strFormat As New StringFormat(StringFormatFlags.LineLimit)
            strFormat.LineAlignment = StringAlignment.Near
            strFormat.Trimming = StringTrimming.EllipsisCharacter

            ' Header lines sit at fixed y positions (20, 40, 60, then 140 to 220 in steps of 20)
            ' in the printer's default units of hundredths of an inch.
            e.Graphics.DrawString(ComNameTextBox.Text, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, 20)
            e.Graphics.DrawString("TAX No : " & ComTaxNoTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 40)
            e.Graphics.DrawString(ComAddressTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 60)

            e.Graphics.DrawString(VoucherHeadTextBox.Text, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, 140)
            e.Graphics.DrawString("Date : " & MSDateTimeTextBox.Text & "      MOP : " & MSModeOfPaymentTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 160)
            e.Graphics.DrawString("To : " & MSParytTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 180)
            e.Graphics.DrawString("TAX No. : " & MSTaxNoTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 200)
            e.Graphics.DrawString(VCNoHeadTextBox.Text & " : " & PrefixTextBox.Text & MSInvNoTextBox.Text & SuffixTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 220)

            e.Graphics.DrawString("Description        Qty    Rate        VAT%" & "      " & "Total", FontDialog1.Font, System.Drawing.Brushes.Black, 0, 240)
            e.Graphics.DrawString("_____________________________________", FontDialog1.Font, System.Drawing.Brushes.Black, 0, 250)


            ' Rows start at 270, below the column caption at 240 and the rule at 250.
            yPos = 270

            While currentRow < TransactionsTBLDataGridView.RowCount

                Dim currentRowData As DataGridViewRow = grid.Rows(currentRow)
                Dim xPosColumn As Single = 0
                Dim maxHeight As Single = 0
                ' Cells are placed left to right from x = 0 at the on-screen grid cell sizes, so
                ' printed column widths follow the grid. For example, cells 120 and 40 wide put
                ' the second cell at x = 120.
                For Each cell As DataGridViewCell In currentRowData.Cells

                    Dim cellBounds As New RectangleF(xPosColumn, yPos, cell.Size.Width, cell.Size.Height)
                    ' FormattedValue prints the text as the grid displays it, including any column
                    ' formatting.
                    e.Graphics.DrawString(TransactionsTBLDataGridView.Rows(cell.RowIndex).Cells(cell.ColumnIndex).FormattedValue.ToString, grid.Font, Brushes.Black, cellBounds, strFormat)

                    xPosColumn += cellBounds.Width
                    maxHeight = Math.Max(maxHeight, cellBounds.Height)
                Next
                ' The row advances by its tallest cell, so one tall cell sets the height for the
                ' whole row.
                yPos += maxHeight

                currentRow = currentRow + 1
                ' The break test assumes the next row is as tall as this one. With
                ' MarginBounds.Bottom = 1000, a height of 22 and yPos = 990, 990 + 22 > 1000 ends
                ' the page. The next PrintPage call redraws the header and continues from
                ' currentRow.
                If yPos + maxHeight > e.MarginBounds.Bottom Then
                    e.HasMorePages = True
                    currentRow -= newPageRowNumber
                    Return
                End If
            End While
            ' The cursor is reset only after all rows are drawn, so the next job, such as the
            ' second printer's copy, starts from the first row.
            currentRow = 0
            grid = Nothing
            Dim actvycol As Integer
            ' The totals block is placed from ListBox1's item count, not from the final yPos. For
            ' example, 5 items put it at 23 × 5 + 270 = 385.
            actvycol = (23 * ListBox1.Items.Count) + 270

            ' Total lines follow every 20 units below actvycol, ending with the terms text at
            ' actvycol + 200.
            e.Graphics.DrawString("_____________________________________", FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol)
            e.Graphics.DrawString("Grand Total             : " & MSGrandTotalTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 20)
            e.Graphics.DrawString("Discount                  : " & MSDiscountTotalTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 40)
            e.Graphics.DrawString("Taxable Amt            : " & MSTaxableAmtTotalTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 60)
            e.Graphics.DrawString("Non Taxable Amt    : " & MSNonTaxableValueTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 80)

            e.Graphics.DrawString("TAX Amt                  : " & MSTaxTotalTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 100)
            e.Graphics.DrawString("Net Amt           : " & MSNetTotalTextBox.Text, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, actvycol + 120)
            e.Graphics.DrawString("_____________________________________", FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 140)
            e.Graphics.DrawString("Collected Amount : " & MSCollectedAmtTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 160)
            e.Graphics.DrawString("Balance Amount : " & MSBalanceAmtTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 180)
            e.Graphics.DrawString(TandCTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 200)
        End If
' ErrH is reached either by falling through after the first template or by an error in it. The
' second template check runs in both cases.
ErrH:
        ' This template repeats the first layout except for its tax label. It keeps its own Static
        ' cursor, so the two templates never share paging state.
        If TemplateTxt.Text = "Quick Roll Invoice BH" Then
            On Error GoTo ErrH1

            Dim grid As DataGridView = TransactionsTBLDataGridView
            Static currentRow1 As Integer
            Dim yPos As Single
            Dim newPageRowNumber As Integer = 0

            'set up string formatting for printing
            Dim strFormat As New StringFormat(StringFormatFlags.LineLimit)
            strFormat.LineAlignment = StringAlignment.Near
            strFormat.Trimming = StringTrimming.EllipsisCharacter

            e.Graphics.DrawString(ComNameTextBox.Text, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, 20)
            e.Graphics.DrawString("TAX No : " & ComTaxNoTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 40)
            e.Graphics.DrawString(ComAddressTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 60)

            e.Graphics.DrawString(VoucherHeadTextBox.Text, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, 140)
            e.Graphics.DrawString("Date : " & MSDateTimeTextBox.Text & "      MOP : " & MSModeOfPaymentTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 160)
            e.Graphics.DrawString("To : " & MSParytTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 180)
            e.Graphics.DrawString("TAX No. : " & MSTaxNoTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 200)
            e.Graphics.DrawString(VCNoHeadTextBox.Text & " : " & PrefixTextBox.Text & MSInvNoTextBox.Text & SuffixTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, 220)

            e.Graphics.DrawString("Description        Qty    Rate        VAT%" & "      " & "Total", FontDialog1.Font, System.Drawing.Brushes.Black, 0, 240)
            e.Graphics.DrawString("_____________________________________", FontDialog1.Font, System.Drawing.Brushes.Black, 0, 250)


            yPos = 270

            While currentRow1 < TransactionsTBLDataGridView.RowCount

                Dim currentRowData As DataGridViewRow = grid.Rows(currentRow1)
                Dim xPosColumn As Single = 0
                Dim maxHeight As Single = 0
                For Each cell As DataGridViewCell In currentRowData.Cells

                    Dim cellBounds As New RectangleF(xPosColumn, yPos, cell.Size.Width, cell.Size.Height)
                    e.Graphics.DrawString(TransactionsTBLDataGridView.Rows(cell.RowIndex).Cells(cell.ColumnIndex).FormattedValue.ToString, grid.Font, Brushes.Black, cellBounds, strFormat)

                    xPosColumn += cellBounds.Width
                    maxHeight = Math.Max(maxHeight, cellBounds.Height)
                Next
                yPos += maxHeight

                currentRow1 = currentRow1 + 1
                If yPos + maxHeight > e.MarginBounds.Bottom Then
                    e.HasMorePages = True
                    currentRow1 -= newPageRowNumber
                    Return
                End If
            End While
            currentRow1 = 0
            grid = Nothing
            Dim actvycol As Integer
            actvycol = (23 * ListBox1.Items.Count) + 270

            e.Graphics.DrawString("_____________________________________", FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol)
            e.Graphics.DrawString("Grand Total             : " & MSGrandTotalTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 20)
            e.Graphics.DrawString("Discount                  : " & MSDiscountTotalTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 40)
            e.Graphics.DrawString("Taxable Amt            : " & MSTaxableAmtTotalTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 60)
            e.Graphics.DrawString("Non Taxable Amt    : " & MSNonTaxableValueTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 80)

            e.Graphics.DrawString("TAX Amt (10 %)      : " & MSTaxTotalTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 100)
            e.Graphics.DrawString("Net Amt           : " & MSNetTotalTextBox.Text, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, actvycol + 120)
            e.Graphics.DrawString("_____________________________________", FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 140)
            e.Graphics.DrawString("Collected Amount : " & MSCollectedAmtTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 160)
            e.Graphics.DrawString("Balance Amount : " & MSBalanceAmtTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 180)
            e.Graphics.DrawString(TandCTextBox.Text, FontDialog1.Font, System.Drawing.Brushes.Black, 0, actvycol + 200)
        End If
' Errors inside the second template end the page here with whatever has been drawn so far.
ErrH1:
    End Sub

    Private Sub TransactionsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionsTBLBindingNavigatorSaveItem.Click
        ' Validate commits the control being edited, and EndEdit pushes the pending row edit into
        ' the dataset. Only then does UpdateAll see every change to write to the database.
        Me.Validate()
        Me.TransactionsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub


    Private Sub LoadNameBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TransactionsTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TransactionsTBLDataGridView.CellContentClick

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' A missing or unreadable thermal1.dll jumps to No2 and leaves the first printer box
        ' unchanged. Either way, Button4_Click runs next for the second printer.
        On Error GoTo No2
        Dim path As String = My.Application.Info.DirectoryPath
        Dim strFile As String = path & "\thermal1.dll"


        Dim sr2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(strFile)
        Dim strInfor As String = sr2.ReadLine()
        DefaultPrinterComboBox.Text = strInfor
        sr2.Close()

No2:    Me.Button4_Click(sender, e)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The label texts are compared and incremented as numbers. Once Label1 shows 1, each tick
        ' adds one to Label2, with Val treating empty text as 0.
        If Label1.Text = 1 Then
            Label2.Text = Val(Label2.Text) + 1

            ' On the fourth counted tick the timer decides: with both printer boxes empty, it
            ' closes this form and MainTransaction2 without printing; otherwise it prints through
            ' Button1_Click. In both cases it resets the counter and stops.
            If Label2.Text = 4 Then
                If DefaultPrinterComboBox.Text = "" And DefaultPrinter2ComboBox.Text = "" Then
                    Label2.Text = 0
                    Me.Timer1.Enabled = False
                    Me.Close()

                    MainTransaction2.Close()
                Else
                    Label2.Text = 0
                    Call Button1_Click(sender, e)
                    Me.Timer1.Enabled = False
                End If
            End If
        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Same as Button2_Click, but reads the second printer from thermal2.dll; a missing file
        ' leaves that box unchanged.
        On Error GoTo ErrH
        Dim path As String = My.Application.Info.DirectoryPath
        Dim strFile As String = path & "\thermal2.dll"


        Dim sr2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(strFile)
        Dim strInfor As String = sr2.ReadLine()
        DefaultPrinter2ComboBox.Text = strInfor
        sr2.Close()
ErrH:
    End Sub

    Private Sub FillByMSInvNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSInvNoToolStripButton.Click
        Try
            ' A non-numeric number in the toolstrip box or a failed fill is shown in a message
            ' box, and the form stays open.
            Me.TransactionSingleTBLTableAdapter.FillByMSInvNo(Me.DordaFenDBDataSet.TransactionSingleTBL, CInt(MSInvNoToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByMInvNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMInvNoToolStripButton.Click
        Try
            Me.TransactionsTBLTableAdapter.FillByMInvNo(Me.DordaFenDBDataSet.TransactionsTBL, CInt(MInvNoToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
