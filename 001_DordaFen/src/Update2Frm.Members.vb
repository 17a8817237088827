' Members of Update2Frm that the Visual Basic code uses and that only the C# copy declares (or, for
' DBLastUpdTextBox and PermissionBtn_Click, that no file declares), written in Visual Basic.
Partial Class Update2Frm

    Friend WithEvents CLTraItmRptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLTraItmRptDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CLTraItmRptTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.CLTraItmRptTableAdapter
    Friend WithEvents InquiryStatusTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StkReptShow As System.Windows.Forms.Button
    Friend WithEvents StkRptWidthRpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StkRptWidthRpDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StkRptWidthRpTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.StkRptWidthRpTableAdapter
    Friend WithEvents TRSingleShow As System.Windows.Forms.Button
    Friend WithEvents TransactionShowBtn As System.Windows.Forms.Button
    Friend WithEvents AccGroupBtn As System.Windows.Forms.Button
    Friend WithEvents TaxClassBtn As System.Windows.Forms.Button
    Friend WithEvents LedDisplayName As System.Windows.Forms.Button
    Friend WithEvents SerialsBTN As System.Windows.Forms.Button
    Friend WithEvents PricePercent As System.Windows.Forms.Button
    Friend WithEvents SerialLedBtn As System.Windows.Forms.Button
    Friend WithEvents DBLastUpdTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Gives the admin user every right ("Allow") on each voucher name that has no permission row
    ''' for it yet, as UserAccount2 does for a new user (PerType is the voucher name's kind).
    ''' </summary>
    Private Sub PermissionBtn_Click(sender As Object, e As EventArgs) Handles PermissionBtn.Click
        For Each vn As DataRow In DordaFenDBDataSet.VoucherNamesTBL.Rows
            If vn.RowState = DataRowState.Deleted Then Continue For
            If DordaFenDBDataSet.UsrPrmiss.Select("PerUserName = 'admin' AND PVoucher = '" & vn("VoucherName").ToString().Replace("'", "''") & "'").Length = 0 Then
                Dim r As DataRow = DordaFenDBDataSet.UsrPrmiss.NewRow()
                r("PerUserName") = "admin"
                r("PVoucher") = vn("VoucherName")
                r("PerType") = vn("VcType")
                For Each c As String In {"PView", "PNew", "PEdit", "PDelete", "PViewPrevious", "PPrint", "POptions", "PImport", "PAttach", "PExtraAcc", "PShowProfit", "PBillWiseSettle", "PDateEdit", "PItemDiscPer", "PItemDiscAmt", "PBillDiscAmt", "PBillDiscPer"}
                    r(c) = "Allow"
                Next
                DordaFenDBDataSet.UsrPrmiss.Rows.Add(r)
            End If
        Next
        UsrPrmissTableAdapter.Update(DordaFenDBDataSet.UsrPrmiss)
        PartyAreaBtn_Click(sender, e)
    End Sub

End Class
