' Loads a form that lists item-wise transactions with cost and profit figures, and recalculates
' profit per row from a chosen cost basis. On load it points each table adapter at the connection
' string held in Form1 and fills the lookup tables. It also lists report templates from the
' executable folder and applies the main form's decimal format to the amount columns. Timer1's
' tick copies branch, voucher type and item condition from the main and selector forms, restores
' the last template name from a settings file and then turns Timer1 off. Transactions are loaded
' by date range on demand, and CostingCalc rewrites the cost, profit, total profit and margin
' cells of every grid row in place.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.IO
Partial Public Class ProfitItemWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its caption is set on load from the first line of ASCheck.dll in the executable folder, and
    ''' it keeps its designer caption if that file can't be read.
    ''' </summary>
    Friend WithEvents ProfInclVATBtn As System.Windows.Forms.Button
    ''' <summary>
    ''' CostingCalc compares its text with "Last Purchase Cost", "Average Cost" and "Landed Cost";
    ''' any other text leaves every grid row unchanged.
    ''' </summary>
    Friend WithEvents CostingCmb As System.Windows.Forms.ComboBox

    Private Sub ItemWiseTransactionReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter gets Form1's connection string before it fills, so all four tables are read
        ' from the same database.
        Me.CLTraItmRptTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CLTraItmRptTableAdapter.Fill(Me.DordaFenDBDataSet.CLTraItmRpt)
        Me.SectionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SectionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SectionsTBL)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' A missing or unreadable template folder jumps to L0, leaving the template list empty
        ' instead of stopping the load.
        On Error GoTo L0
        pvtemplatescmb.Items.Clear()
        ' This path is relative to the executable folder, the same folder used for the settings
        ' files.
        Dim bisDir As String = My.Application.Info.DirectoryPath & "\Templates\Reports\SalesProfitItem"
        ' Only names without extension are listed, so two files that differ just by extension
        ' appear as duplicate entries.
        For Each found As String In Directory.GetFiles(bisDir)
            pvtemplatescmb.Items.Add(Path.GetFileNameWithoutExtension(found))
        Next
L0:

        ' The main form's text box holds one format string shared by all amount columns below;
        ' columns 47 and 48 are skipped and keep their designer format.
        Dim stria As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        TransactionsTBLDataGridView.Columns(27).DefaultCellStyle.Format = stria ' Purchase Prizes Qty
        TransactionsTBLDataGridView.Columns(28).DefaultCellStyle.Format = stria ' Unit Price 
        TransactionsTBLDataGridView.Columns(29).DefaultCellStyle.Format = stria 'Gross Amount
        TransactionsTBLDataGridView.Columns(30).DefaultCellStyle.Format = stria 'Unit Dic
        TransactionsTBLDataGridView.Columns(31).DefaultCellStyle.Format = stria 'Net Amount
        TransactionsTBLDataGridView.Columns(32).DefaultCellStyle.Format = stria 'Cash Disc
        TransactionsTBLDataGridView.Columns(33).DefaultCellStyle.Format = stria
        TransactionsTBLDataGridView.Columns(34).DefaultCellStyle.Format = stria 'net before vat
        TransactionsTBLDataGridView.Columns(35).DefaultCellStyle.Format = stria 'vat amount
        TransactionsTBLDataGridView.Columns(36).DefaultCellStyle.Format = stria 'net after vat
        TransactionsTBLDataGridView.Columns(37).DefaultCellStyle.Format = stria 'warrenty unit
        TransactionsTBLDataGridView.Columns(38).DefaultCellStyle.Format = stria 'Warrenty amount
        TransactionsTBLDataGridView.Columns(39).DefaultCellStyle.Format = stria 'With warrenty
        TransactionsTBLDataGridView.Columns(40).DefaultCellStyle.Format = stria 'Commision Amount
        TransactionsTBLDataGridView.Columns(41).DefaultCellStyle.Format = stria 'Total Amount
        TransactionsTBLDataGridView.Columns(42).DefaultCellStyle.Format = stria 'Tot Vat
        TransactionsTBLDataGridView.Columns(43).DefaultCellStyle.Format = stria 'Balance
        TransactionsTBLDataGridView.Columns(44).DefaultCellStyle.Format = stria 'Advance
        TransactionsTBLDataGridView.Columns(45).DefaultCellStyle.Format = stria 'Total Labour
        TransactionsTBLDataGridView.Columns(46).DefaultCellStyle.Format = stria 'Unt Lbr
        TransactionsTBLDataGridView.Columns(49).DefaultCellStyle.Format = stria

        TransactionsTBLDataGridView.Columns(50).DefaultCellStyle.Format = stria 'profit
        TransactionsTBLDataGridView.Columns(51).DefaultCellStyle.Format = stria 'tot Profit
        TransactionsTBLDataGridView.Columns(52).DefaultCellStyle.Format = stria 'profit Margin
        ' From here any error, such as ASCheck.dll not existing, jumps to L1 and ends the load
        ' with the button caption unchanged.
        On Error GoTo L1
        Dim Path5 As String
        Dim file4 As String
        Path5 = My.Application.Info.DirectoryPath
        file4 = Path5 & "\ASCheck.dll"
        Dim sr33 As StreamReader
        sr33 = My.Computer.FileSystem.OpenTextFileReader(file4)
        Dim stLine33 As String
        stLine33 = sr33.ReadLine()
        ' Any first line other than Enable, including an empty file, gives Disable.
        If stLine33 = "Enable" Then
            ProfInclVATBtn.Text = "Enable"
        Else
            ProfInclVATBtn.Text = "Disable"
        End If
        sr33.Close()
L1:
    End Sub

    Private Sub FillByDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByDateRangeToolStripButton.Click
        Try
            ' The two tool-strip texts are passed as the range bounds, and any failure, such as a
            ' text the adapter can't convert, is shown in a message box.
            Me.TransactionsTBLTableAdapter.FillByDateRange(Me.DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ComboBox1.Text = MdiMainFrm.branchlbl.Text
        ' When the main form's branch label is disabled, the branch is locked to that label and
        ' the all-branch option is hidden; in both cases the all-branch box starts unchecked.
        If MdiMainFrm.branchlbl.Enabled = True Then
            ComboBox1.Enabled = True
            allbranchcheck.Checked = False
            allbranchcheck.Visible = True
        Else
            ComboBox1.Enabled = False
            allbranchcheck.Checked = False
            allbranchcheck.Visible = False
        End If

        VoucherCmb.Text = TransactionReportSelector.Label1.Text
        ' This default is replaced below by the item selection from SalesProfitReportSelector,
        ' whether or not the settings file is read.
        ConditionCmb.Text = "Default Report"

        ' Repeats the rule of VoucherCmb_SelectedIndexChanged so the stock-transfer controls match
        ' the voucher type copied above.
        If VoucherCmb.Text = "Stock Transfer" Then
            Button12.Visible = True
            ComboBox4.Visible = True
        Else
            Button12.Visible = False
            ComboBox4.Visible = False
        End If

        ' A missing or unreadable SalesProfitItmRpt.dll jumps to L0, skipping only the template
        ' restore.
        On Error GoTo L0
        Dim Path5 As String
        Dim file4 As String
        Path5 = My.Application.Info.DirectoryPath
        file4 = Path5 & "\SalesProfitItmRpt.dll"
        Dim sr As StreamReader
        sr = My.Computer.FileSystem.OpenTextFileReader(file4)
        Dim stLine As String
        stLine = sr.ReadLine()
        ' An empty file or empty first line keeps whatever template is already shown; any other
        ' line is put in as the template name.
        Select Case stLine

            Case ""

            Case Else
                pvtemplatescmb.Text = stLine
        End Select
        sr.Close()
L0:
        ConditionCmb.Text = SalesProfitReportSelector.itemselecttxt.Text

        ' Voucher settings are limited to rows whose VoucherType is Sales, whatever voucher type
        ' was copied above.
        VoucherSettingTBLBindingSource.Filter = "VoucherType = 'Sales'"
        Me.Text = VoucherCmb.Text & " Profit Analysis"
        ' Timer2 is started only when no template name was restored.
        If pvtemplatescmb.Text = "" Then
            Timer2.Enabled = True
        End If
        ' Turning Timer1 off here makes the tick's work happen once.
        Timer1.Enabled = False
    End Sub

    Private Sub VoucherCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VoucherCmb.SelectedIndexChanged
        If VoucherCmb.Text = "Stock Transfer" Then
            Button12.Visible = True
            ComboBox4.Visible = True
        Else
            Button12.Visible = False
            ComboBox4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' For each grid row it copies the chosen cost into column 49, then sets unit profit in 50 as
    ''' unit price (28) minus unit discount (30) minus cost, total profit in 51 as unit profit times
    ''' quantity (27), and margin in 52. For example, price 100, discount 5 and cost 60 give unit
    ''' profit 35, and 3 units give total profit 105.
    ''' </summary>
    Private Function CostingCalc()
        Dim I As Integer
        I = 0
        For I = 0 To TransactionsTBLDataGridView.RowCount - 1
            If CostingCmb.Text = "Last Purchase Cost" Then
                ' Last purchase cost is read from column 62.
                TransactionsTBLDataGridView.Rows(I).Cells(49).Value = TransactionsTBLDataGridView.Rows(I).Cells(62).Value
                TransactionsTBLDataGridView.Rows(I).Cells(50).Value = TransactionsTBLDataGridView.Rows(I).Cells(28).Value - TransactionsTBLDataGridView.Rows(I).Cells(30).Value - TransactionsTBLDataGridView.Rows(I).Cells(49).Value
                TransactionsTBLDataGridView.Rows(I).Cells(51).Value = TransactionsTBLDataGridView.Rows(I).Cells(50).Value * TransactionsTBLDataGridView.Rows(I).Cells(27).Value
                ' Margin is unit profit over cost in percent, as the voucher saves it, and 100 when the
                ' cost is 0. For example, 35 / 60 × 100 = 58.33.
                TransactionsTBLDataGridView.Rows(I).Cells(52).Value = If(TransactionsTBLDataGridView.Rows(I).Cells(49).Value = 0, 100, TransactionsTBLDataGridView.Rows(I).Cells(50).Value / TransactionsTBLDataGridView.Rows(I).Cells(49).Value * 100)
            End If
            If CostingCmb.Text = "Average Cost" Then
                ' Same formulas as the Last Purchase Cost branch, with the cost taken from column
                ' 64.
                TransactionsTBLDataGridView.Rows(I).Cells(49).Value = TransactionsTBLDataGridView.Rows(I).Cells(64).Value
                TransactionsTBLDataGridView.Rows(I).Cells(50).Value = TransactionsTBLDataGridView.Rows(I).Cells(28).Value - TransactionsTBLDataGridView.Rows(I).Cells(30).Value - TransactionsTBLDataGridView.Rows(I).Cells(49).Value
                TransactionsTBLDataGridView.Rows(I).Cells(51).Value = TransactionsTBLDataGridView.Rows(I).Cells(50).Value * TransactionsTBLDataGridView.Rows(I).Cells(27).Value
                TransactionsTBLDataGridView.Rows(I).Cells(52).Value = If(TransactionsTBLDataGridView.Rows(I).Cells(49).Value = 0, 100, TransactionsTBLDataGridView.Rows(I).Cells(50).Value / TransactionsTBLDataGridView.Rows(I).Cells(49).Value * 100)
            End If
            If CostingCmb.Text = "Landed Cost" Then
                ' Same formulas again, with the cost taken from column 66.
                TransactionsTBLDataGridView.Rows(I).Cells(49).Value = TransactionsTBLDataGridView.Rows(I).Cells(66).Value
                TransactionsTBLDataGridView.Rows(I).Cells(50).Value = TransactionsTBLDataGridView.Rows(I).Cells(28).Value - TransactionsTBLDataGridView.Rows(I).Cells(30).Value - TransactionsTBLDataGridView.Rows(I).Cells(49).Value
                TransactionsTBLDataGridView.Rows(I).Cells(51).Value = TransactionsTBLDataGridView.Rows(I).Cells(50).Value * TransactionsTBLDataGridView.Rows(I).Cells(27).Value
                TransactionsTBLDataGridView.Rows(I).Cells(52).Value = If(TransactionsTBLDataGridView.Rows(I).Cells(49).Value = 0, 100, TransactionsTBLDataGridView.Rows(I).Cells(50).Value / TransactionsTBLDataGridView.Rows(I).Cells(49).Value * 100)
            End If
        Next
    End Function

End Class
