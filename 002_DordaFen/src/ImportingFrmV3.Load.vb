' Fills a combo box with a list of voucher types chosen by the type named in the selected row of
' MainTransaction2's voucher-setting grid, then prepares the form's data. All table adapters here
' take their connection string from Form1's DTConText box, and three tables are loaded into
' DordaFenDBDataSet. The form then opens with the two transaction grids hidden, ProcessBtn
' disabled and the window kept on top.
Imports System.Data.OleDb
Namespace Global.DordaFen
Partial Public Class ImportingFrmV3
    Inherits System.Windows.Forms.Form

    Private Sub ImportingFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Requires MainTransaction2's grid to have a current row. Cells(1) holds the voucher type
        ' name, and the If chain maps it to the options shown. For example, "Receipt Note" offers
        ' only "Purchase Order", while "Sales" offers five types.
        If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Then

            ' Every branch clears the list before adding items, so entries from an earlier load
            ' never pile up.
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Purchase Order")
            ComboBox1.Items.Add("Receipt Note")
        ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Then

            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Quotation")
            ComboBox1.Items.Add("Sales Order")
            ComboBox1.Items.Add("Job Card")
            ComboBox1.Items.Add("Proforma Invoice")
            ComboBox1.Items.Add("Sales")
        ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Then

            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Delivery Note")
            ComboBox1.Items.Add("Quotation")
            ComboBox1.Items.Add("Sales Order")
            ComboBox1.Items.Add("Proforma Invoice")
        ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Then

            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Quotation")
            ComboBox1.Items.Add("Sales Order")
        ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Then

            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Quotation")
            ComboBox1.Items.Add("Sales Order")
            ComboBox1.Items.Add("Proforma Invoice")
        ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Then

            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Sales Order")
            ComboBox1.Items.Add("Purchase Order")
            ComboBox1.Items.Add("Proforma Invoice")

        ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Then

            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Purchase Order")
        ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Then

            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Delivery Note")
            ComboBox1.Items.Add("Quotation")
            ComboBox1.Items.Add("Sales Order")
            ComboBox1.Items.Add("Job Card")
            ComboBox1.Items.Add("Proforma Invoice")
        ElseIf MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Quotation")
            ComboBox1.Items.Add("Proforma Invoice")
        Else
            ' Any unmatched value, including an empty cell, leaves the combo box with no choices.
            ComboBox1.Items.Clear()
        End If


        ' Each adapter's connection string is set before Fill, because Fill connects with whatever
        ' string the adapter holds at that moment. The transaction adapters get the string here
        ' but are not filled in this method.
        UnitConvertionHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UnitConvertionHeadTableAdapter.Fill(Me.DordaFenDBDataSet.UnitConvertionHead)
        TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
        ' After this point, VoucherSettingTBL, ItemHeadTbl and UnitConvertionHead are populated in
        ' this form's own dataset copy.
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)

        ' The form starts with both transaction grids hidden and processing disabled.
        TransactionSingleTBLDataGridView.Visible = False
        TransactionsTBLDataGridView1.Visible = False
        ProcessBtn.Enabled = False

        ' TopMost keeps this form above every non-topmost window, including MainTransaction2.
        Me.TopMost = True

    End Sub

    Private Sub DeliveryNoteBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ImpQotBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SalesOrderBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub JobcardBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ReceiptNoteBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PurchaseOrderBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SalesBtn_Click(sender As Object, e As EventArgs)

    End Sub

End Class
End Namespace
