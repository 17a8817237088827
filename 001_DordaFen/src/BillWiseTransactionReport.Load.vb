' Sets up a bill-wise transaction report form. On load it fills three tables from the database
' named in Form1, lists the report template names and applies a decimal format to the numeric grid
' columns. Timer1 then runs once to copy the branch, voucher and condition choices from MdiMainFrm
' and TransactionReportSelector, restore the saved template name, and start Timer2 if no template
' is chosen. Button12 and ComboBox4 are shown only while VoucherCmb reads "Stock Transfer".
Partial Public Class BillWiseTransactionReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Finally block runs GC.Collect whether or not the release throws. Because obj is passed
    ''' ByVal, setting it to Nothing clears only the local copy, not the caller's variable.
    ''' </summary>
    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub ItemWiseTransactionReport_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Each adapter gets its connection string before its Fill, so all three tables load from
        ' the database that Form1.DTConText points at.
        Me.CLTraSingleRptTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CLTraSingleRptTableAdapter.Fill(Me.DordaFenDBDataSet.CLTraSingleRpt)
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' Error trapping starts only here, so a failed Fill above still raises. If the template
        ' folder is missing, GetFiles fails and control jumps to L0, which leaves the combo empty
        ' but still applies the grid formats.
        On Error GoTo L0
        pvtemplatescmb.Items.Clear()
        ' This path is built from the current working directory, not the executable folder used in
        ' Timer1_Tick. Names are listed without extensions, so Classic.xlsx shows as Classic.
        Dim templatefolder As String = Environment.CurrentDirectory & "\Templates\Reports\MainBill"
        Dim dgvcellstyle As String
        For Each file As String In IO.Directory.GetFiles(templatefolder)
            pvtemplatescmb.Items.Add(IO.Path.GetFileNameWithoutExtension(file))
        Next
L0:
        ' The format goes only to the listed column indices. Reordering or inserting grid columns
        ' changes which columns receive it.
        dgvcellstyle = MdiMainFrm.ComDesimalPlsTextBox.Text
        TransactionSingleTBLDataGridView.Columns(12).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(13).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(14).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(15).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(16).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(17).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(18).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(19).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(22).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(24).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(26).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(29).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(30).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(33).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(34).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(35).DefaultCellStyle.Format = dgvcellstyle
        TransactionSingleTBLDataGridView.Columns(36).DefaultCellStyle.Format = dgvcellstyle
    End Sub

    ''' <summary>
    ''' Works as a one-shot initializer because it disables itself at the end.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ComboBox1.Text = MdiMainFrm.branchlbl.Text
        ' The all-branch checkbox is always cleared, and it is shown only while the main frame's
        ' branch label is enabled.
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
        ' L0 overwrites this default with the selector's text, even when reading the file fails.
        ConditionCmb.Text = "Default Report"
        If VoucherCmb.Text = "Stock Transfer" Then
            Button12.Visible = True
            ComboBox4.Visible = True
        Else
            Button12.Visible = False
            ComboBox4.Visible = False
        End If
        On Error GoTo L0
        ' The first line of this file is read as plain text and preselected in pvtemplatescmb,
        ' while an empty line changes nothing. If the file is missing, the jump to L0 skips both
        ' that assignment and sr.Close.
        Dim folder As String = My.Application.Info.DirectoryPath
        Dim docpath As String = folder & "\TransactionBillRpt.dll"
        Dim sr As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(docpath)
        Dim folder2 As String = sr.ReadLine()
        Select Case folder2
            Case ""
            Case Else
                pvtemplatescmb.Text = folder2
        End Select
        sr.Close()
L0:
        ConditionCmb.Text = TransactionReportSelector.billwiseselectiontxt.Text
        Me.Text = VoucherCmb.Text & " Report Bill Wise"
        If pvtemplatescmb.Text = "" Then
            Timer2.Enabled = True
        Else
        End If
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Applies the same Stock Transfer test as Timer1_Tick when the voucher changes later.
    ''' </summary>
    Private Sub VoucherCmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VoucherCmb.SelectedIndexChanged
        If VoucherCmb.Text = "Stock Transfer" Then
            Button12.Visible = True
            ComboBox4.Visible = True
        Else
            Button12.Visible = False
            ComboBox4.Visible = False
        End If
    End Sub

End Class
