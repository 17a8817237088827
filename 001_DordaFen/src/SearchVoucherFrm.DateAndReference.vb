' Lets the user search voucher transactions by date range or by one of several reference fields,
' with a caption label that drags the borderless window. Each search refills the
' TransactionSingleTBL table of the shared DordaFenDBDataSet through its table adapter, taking
' branch and voucher title from MdiMainFrm.branchlbl and MainTransaction2.TittleHead. On load, the
' VCRefHead table is filled from the key in the current row of MainTransaction2's voucher grid,
' and its caption values are copied onto ten labels. The reference-search buttons also pick which
' of grid columns 4 to 13 are visible, so only the column matching the searched field shows.
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TreeView
Imports Microsoft.Reporting.WinForms
Partial Public Class SearchVoucherFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While drag is set, the cursor's screen position minus the offsets stored on mouse-down gives
    ''' the new top-left corner. Example: Left 100 and cursor X 130 give mousex 30; when the cursor
    ''' reaches X 200, Left becomes 170, so the grab point stays under the cursor.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Records how far the cursor sits from the form's top-left corner. MouseMove needs these
    ''' offsets so the form does not jump to put its corner under the cursor.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Clearing drag makes later MouseMove events ignore the cursor. Refresh repaints the form once
    ''' the move ends.
    ''' </summary>
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' The order matters. Validate commits the value in the focused control, and EndEdit pushes the
    ''' binding source's pending row edit into the dataset. Only then does UpdateAll write the
    ''' dataset's changes through the adapters held by TableAdapterManager; skipping either step
    ''' leaves the current edit unsaved.
    ''' </summary>
    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' The connection string is copied from Form1.DTConText.Text before each adapter fills, so both
    ''' queries use whatever connection text that form currently holds.
    ''' </summary>
    Private Sub SearchVoucherFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VCRefHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The VCRefHead key comes from cell 1 of MainTransaction2's currently selected
        ' voucher-setting row, read as an untyped Value.
        Me.VCRefHeadTableAdapter.FillByRef(Me.DordaFenDBDataSet.VCRefHead, MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value)
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The first transaction list covers the date range currently in the two pickers, for the
        ' calling form's voucher title and the main form's branch.
        Me.TransactionSingleTBLTableAdapter.FillByMSVoucherNameMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MainTransaction2.TittleHead.Text, MdiMainFrm.branchlbl.Text, DateTimePicker1.Value, DateTimePicker2.Value)

        ' If the VCRefHead query returned no rows, the grid has no current row, and the ten labels
        ' keep their designer text.
        If VCRefHeadDataGridView.CurrentRow IsNot Nothing Then
            With VCRefHeadDataGridView.CurrentRow.Cells
                ' AndAlso short-circuits, so a DBNull cell never reaches ToString. IsDBNull
                ' returns False for Nothing, so the second test is what keeps a Nothing cell from
                ' throwing; either case yields an empty label. Cells 1 to 10 feed labels 1 to 10,
                ' and cell 0 is never shown.
                CusRefSearchLBL1.Text = If(Not IsDBNull(.Item(1).Value) AndAlso .Item(1).Value Is Nothing = False, .Item(1).Value.ToString, "")
                CusRefSearchLBL2.Text = If(Not IsDBNull(.Item(2).Value) AndAlso .Item(2).Value Is Nothing = False, .Item(2).Value.ToString, "")
                CusRefSearchLBL3.Text = If(Not IsDBNull(.Item(3).Value) AndAlso .Item(3).Value Is Nothing = False, .Item(3).Value.ToString, "")
                CusRefSearchLBL4.Text = If(Not IsDBNull(.Item(4).Value) AndAlso .Item(4).Value Is Nothing = False, .Item(4).Value.ToString, "")
                CusRefSearchLBL5.Text = If(Not IsDBNull(.Item(5).Value) AndAlso .Item(5).Value Is Nothing = False, .Item(5).Value.ToString, "")
                CusRefSearchLBL6.Text = If(Not IsDBNull(.Item(6).Value) AndAlso .Item(6).Value Is Nothing = False, .Item(6).Value.ToString, "")
                CusRefSearchLBL7.Text = If(Not IsDBNull(.Item(7).Value) AndAlso .Item(7).Value Is Nothing = False, .Item(7).Value.ToString, "")
                CusRefSearchLBL8.Text = If(Not IsDBNull(.Item(8).Value) AndAlso .Item(8).Value Is Nothing = False, .Item(8).Value.ToString, "")
                CusRefSearchLBL9.Text = If(Not IsDBNull(.Item(9).Value) AndAlso .Item(9).Value Is Nothing = False, .Item(9).Value.ToString, "")
                CusRefSearchLBL10.Text = If(Not IsDBNull(.Item(10).Value) AndAlso .Item(10).Value Is Nothing = False, .Item(10).Value.ToString, "")
            End With
        End If
    End Sub

    ''' <summary>
    ''' All four arguments come as raw toolstrip text, including both dates, so any conversion or
    ''' query error surfaces as a message box instead of escaping the handler. The connection string
    ''' is not reassigned here, so the adapter uses whatever was last set.
    ''' </summary>
    Private Sub FillByMSVoucherNameMSBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSVoucherNameMSBranchToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSVoucherNameMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MSVoucherNameToolStripTextBox.Text, MSBranchToolStripTextBox.Text, MSDateToolStripTextBox.Text, MSDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Both bounds get the identical TodayPic value, time part included. The refill does not depend
    ''' on the pickers' ValueChanged events, because the query is run explicitly right after.
    ''' </summary>
    Private Sub TodayBBtn_Click(sender As Object, e As EventArgs) Handles TodayBBtn.Click
        Me.DateTimePicker1.Value = TodayPic.Value
        Me.DateTimePicker2.Value = TodayPic.Value
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSVoucherNameMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MainTransaction2.TittleHead.Text, MdiMainFrm.branchlbl.Text, DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    ''' <summary>
    ''' Same as the Today button, with both bounds moved back one day through AddDays(-1). This
    ''' handler, like the other range buttons, has no Try block, so a failing query is not caught
    ''' here.
    ''' </summary>
    Private Sub YesterdayBtn_Click(sender As Object, e As EventArgs) Handles YesterdayBtn.Click
        Me.DateTimePicker1.Value = TodayPic.Value.AddDays(-1)
        Me.DateTimePicker2.Value = TodayPic.Value.AddDays(-1)
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSVoucherNameMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MainTransaction2.TittleHead.Text, MdiMainFrm.branchlbl.Text, DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    ''' <summary>
    ''' The range runs from seven days before TodayPic up to TodayPic. It spans eight calendar
    ''' dates, counting both ends.
    ''' </summary>
    Private Sub Btn7D_Click(sender As Object, e As EventArgs) Handles Btn7D.Click
        Me.DateTimePicker1.Value = TodayPic.Value.AddDays(-7)
        Me.DateTimePicker2.Value = TodayPic.Value

        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSVoucherNameMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MainTransaction2.TittleHead.Text, MdiMainFrm.branchlbl.Text, DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    ''' <summary>
    ''' A fixed 30-day span, not a calendar month. For example, a TodayPic on the 31st starts the
    ''' range on the 1st of the same month.
    ''' </summary>
    Private Sub Btb30Day_Click(sender As Object, e As EventArgs) Handles Btb30Day.Click
        Me.DateTimePicker1.Value = TodayPic.Value.AddDays(-30)
        Me.DateTimePicker2.Value = TodayPic.Value
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSVoucherNameMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MainTransaction2.TittleHead.Text, MdiMainFrm.branchlbl.Text, DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    ''' <summary>
    ''' AddDays(-365) steps back 365 days, not one calendar year. When a leap day falls inside the
    ''' span, the start lands one calendar day after the same date last year.
    ''' </summary>
    Private Sub year1Btn_Click(sender As Object, e As EventArgs) Handles year1Btn.Click
        Me.DateTimePicker1.Value = TodayPic.Value.AddDays(-365)
        Me.DateTimePicker2.Value = TodayPic.Value
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSVoucherNameMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MainTransaction2.TittleHead.Text, MdiMainFrm.branchlbl.Text, DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    ''' <summary>
    ''' Stepping back 50000 days, about 137 years, stands in for no lower bound. The assignment
    ''' throws if the result falls below DateTimePicker1.MinDate.
    ''' </summary>
    Private Sub AllBttn_Click(sender As Object, e As EventArgs) Handles AllBttn.Click
        Me.DateTimePicker1.Value = TodayPic.Value.AddDays(-50000)
        Me.DateTimePicker2.Value = TodayPic.Value
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSVoucherNameMSBranch(Me.DordaFenDBDataSet.TransactionSingleTBL, MainTransaction2.TittleHead.Text, MdiMainFrm.branchlbl.Text, DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    ''' <summary>
    ''' Refills VCRefHead from the typed key, but the ten caption labels are filled only in Load and
    ''' are not refreshed here.
    ''' </summary>
    Private Sub FillByRefToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByRefToolStripButton.Click
        Try
            Me.VCRefHeadTableAdapter.FillByRef(Me.DordaFenDBDataSet.VCRefHead, RefVoucherToolStripTextBox.Text)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This search takes only the reference text, with no branch or voucher filter, and leaves
    ''' column visibility as the last search set it.
    ''' </summary>
    Private Sub FillByMSReferenceToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSReferenceToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSReference(Me.DordaFenDBDataSet.TransactionSingleTBL, MSReferenceToolStripTextBox.Text)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Arguments go in the order branch, voucher name, reference, the reverse of
    ''' FillByMSVoucherNameMSBranch, which takes voucher name first.
    ''' </summary>
    Private Sub FillByMSReferenceBVRToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSReferenceBVRToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSReferenceBVR(Me.DordaFenDBDataSet.TransactionSingleTBL, MSBranchToolStripTextBox1.Text, MSVoucherNameToolStripTextBox1.Text, MSReferenceToolStripTextBox1.Text)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Like the BVR search but against the first customer reference field, using the second set of
    ''' toolstrip boxes for branch and voucher name.
    ''' </summary>
    Private Sub FillByMSRef1ToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSRef1ToolStripButton.Click
        Try
            Me.TransactionSingleTBLTableAdapter.FillByMSRef1(Me.DordaFenDBDataSet.TransactionSingleTBL, MSBranchToolStripTextBox2.Text, MSVoucherNameToolStripTextBox2.Text, MSRef1ToolStripTextBox.Text)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the current branch and voucher title rather than toolstrip input, so only the reference
    ''' text comes from the user. Columns 4 to 13 are then all hidden, leaving the leading columns
    ''' for a plain reference search.
    ''' </summary>
    Private Sub DefReferenceBTN_Click(sender As Object, e As EventArgs) Handles DefReferenceBTN.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSReferenceBVR(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, DefReferenceTxt.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        TransactionSingleTBLDataGridView.Columns(13).Visible = False

    End Sub

    ''' <summary>
    ''' Each CusRefSearchBTN n calls FillByMSRef n and shows only grid column 3 + n; here column 4
    ''' for the first reference. Column indexes are positional, so reordering the grid's columns in
    ''' the designer would expose the wrong field.
    ''' </summary>
    Private Sub CusRefSearchBTN1_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN1.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSRef1(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, CusRefSearchTxt1.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = True
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        TransactionSingleTBLDataGridView.Columns(13).Visible = False
    End Sub

    Private Sub CusRefSearchBTN2_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN2.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSRef2(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, CusRefSearchTxt2.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = True
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        TransactionSingleTBLDataGridView.Columns(13).Visible = False


    End Sub

    ''' <summary>
    ''' The third reference search shows column 6 (3 + 3). Visibility set here persists across later
    ''' date-range searches, which never touch the columns.
    ''' </summary>
    Private Sub CusRefSearchBTN3_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN3.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSRef3(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, CusRefSearchTxt3.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = True
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        TransactionSingleTBLDataGridView.Columns(13).Visible = False

    End Sub

    ''' <summary>
    ''' The fourth reference search shows column 7 and hides columns 4 to 6 and 8 to 13.
    ''' </summary>
    Private Sub CusRefSearchBTN4_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN4.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSRef4(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, CusRefSearchTxt4.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = True
        TransactionSingleTBLDataGridView.Columns(8).Visible = False
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        TransactionSingleTBLDataGridView.Columns(13).Visible = False
    End Sub

    ''' <summary>
    ''' The fifth reference search shows column 8. Columns 9 to 13 stay hidden after every search in
    ''' this form, because no handler sets them visible.
    ''' </summary>
    Private Sub CusRefSearchBTN5_Click(sender As Object, e As EventArgs) Handles CusRefSearchBTN5.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TransactionSingleTBLTableAdapter.FillByMSRef5(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, MainTransaction2.TittleHead.Text, CusRefSearchTxt5.Text)
        TransactionSingleTBLDataGridView.Columns(4).Visible = False
        TransactionSingleTBLDataGridView.Columns(5).Visible = False
        TransactionSingleTBLDataGridView.Columns(6).Visible = False
        TransactionSingleTBLDataGridView.Columns(7).Visible = False
        TransactionSingleTBLDataGridView.Columns(8).Visible = True
        TransactionSingleTBLDataGridView.Columns(9).Visible = False
        TransactionSingleTBLDataGridView.Columns(10).Visible = False
        TransactionSingleTBLDataGridView.Columns(11).Visible = False
        TransactionSingleTBLDataGridView.Columns(12).Visible = False
        TransactionSingleTBLDataGridView.Columns(13).Visible = False
    End Sub

End Class
