' Runs the screen that counts cash and closes a point-of-sale shift, with every figure kept in the
' text of form controls. Entering a quantity computes that denomination's line total, re-adds all
' thirteen line totals, and copies the sum into the opening cash box, or into the closing cash box
' once opening reads "Save". The shift buttons reload the day's ZPOSReport rows for the branch and
' the user chosen in ComboBox1, filter them to one shift, and set ShiftLBL. Button1 then uses
' ShiftLBL to check for held transactions before switching to closing mode. Button2_Click derives
' the summary totals from the transaction grids and formats them before calling SummaryBTN_Click.
Partial Public Class ZReportPOS
    Inherits System.Windows.Forms.Form

    Private Sub Qty12_TextChanged(sender As Object, e As EventArgs) Handles Qty12.TextChanged
        ' Val turns blank or non-numeric text into 0, so a row with no quantity gives a line total
        ' of 0. For example, currency 50 and quantity 3 give 150.
        Total12.Text = Val(Currency12.Text) * Val(Qty12.Text)

        ' Builds a composite format such as "{0:N2}" from the decimal-places setting on the main
        ' form; the same pattern is rebuilt before each later formatting step.
        Dim myFormat = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Total12.Text = String.Format(myFormat, CDbl(Total12.Text))
        ' Removing group separators keeps later Val calls reading the whole number. With N2,
        ' 1234.5 formats as "1,234.50", and Val stops at the comma, so without this step it would
        ' read 1 instead of 1234.50.
        Total12.Text = Total12.Text.Replace(",", "")

        ' Rebuilds the grand total from all thirteen line totals rather than adjusting it by the
        ' change, so it stays correct whichever row was edited last.
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) + Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)

        Dim myFormat2 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Total.Text = String.Format(myFormat2, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")

        ' A save label reading "Save" marks that side as already stored. The total goes to opening
        ' cash first and to closing cash only after opening is saved. When both sides read "Save",
        ' neither box is touched.
        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)

            Dim myFormat5 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            ZOpeningCashTextBox.Text = String.Format(myFormat5, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")

        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)

            Dim myFormat6 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            ZClosingCashTextBox.Text = String.Format(myFormat6, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")

        End If

    End Sub

    Private Sub Total13_TextChanged(sender As Object, e As EventArgs) Handles Total13.TextChanged
        Total.Text = Val(Total01.Text) + Val(Total02.Text) + Val(Total03.Text) + Val(Total04.Text) + Val(Total05.Text) + Val(Total06.Text) + Val(Total07.Text) + Val(Total08.Text) + Val(Total09.Text) + Val(Total10.Text) + Val(Total11.Text) + Val(Total12.Text) + Val(Total13.Text)

        Dim myFormat = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        Total.Text = String.Format(myFormat, CDbl(Total.Text))
        Total.Text = Total.Text.Replace(",", "")

        If ZOpeningSaveLabel1.Text <> "Save" Then
            ZOpeningCashTextBox.Text = Val(Total.Text)

            Dim myFormat2 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            ZOpeningCashTextBox.Text = String.Format(myFormat2, CDbl(ZOpeningCashTextBox.Text))
            ZOpeningCashTextBox.Text = ZOpeningCashTextBox.Text.Replace(",", "")

        ElseIf ZClosingSaveLabel1.Text <> "Save" Then
            ZClosingCashTextBox.Text = Val(Total.Text)

            Dim myFormat4 = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
            ZClosingCashTextBox.Text = String.Format(myFormat4, CDbl(ZClosingCashTextBox.Text))
            ZClosingCashTextBox.Text = ZClosingCashTextBox.Text.Replace(",", "")

        End If
    End Sub

    Private Sub Shift1Btn_Click(sender As Object, e As EventArgs) Handles Shift1Btn.Click

        ' Points the adapter at the connection string held on Form1 before each fill, so the query
        ' runs against the database chosen there.
        ZPOSReportTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads every ZPOSReport row for this branch, user and date; the shift is narrowed
        ' afterwards by the binding-source filter rather than by the query.
        ZPOSReportTableAdapter.FillByBranchUserDateEq(Me.DordaFenDBDataSet.ZPOSReport, MdiMainFrm.branchlbl.Text, ComboBox1.Text, DatePic.Value)

        ' The filter is a DataView row filter on the ZShift column, so only rows whose value is
        ' exactly 'Shift 1' stay visible.
        ZPOSReportBindingSource.Filter = "ZShift = 'Shift 1'"

        RadioButton1.Checked = True
        ' Button1 passes ShiftLBL's text as the shift parameter when it loads transactions, so
        ' this value decides which shift's vouchers are checked.
        ShiftLBL.Text = "Shift 1"

        Shift1Btn.BackColor = Color.Crimson
        Shift2Btn.BackColor = Color.Teal

        Button3.Enabled = True
        Button1.Enabled = True
        ' Moves a second binding source, ZPOSReportBindingSource1, to its first row; it is
        ' separate from the filtered ZPOSReportBindingSource above.
        ZPOSReportBindingSource1.MoveFirst()

        ' When both of these save labels read "Save", the Shift 1 button is widened and renamed,
        ' and the Shift 2 button is revealed.
        If ZOpeningSaveLabel3.Text = "Save" And ZClosingSaveLabel5.Text = "Save" Then
            Shift1Btn.Width = 229
            Shift1Btn.Text = "SHIFT-1"
            Shift2Btn.Visible = True
        End If

    End Sub

    Private Sub Shift2Btn_Click(sender As Object, e As EventArgs) Handles Shift2Btn.Click

        ZPOSReportTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ZPOSReportTableAdapter.FillByBranchUserDateEq(Me.DordaFenDBDataSet.ZPOSReport, MdiMainFrm.branchlbl.Text, ComboBox1.Text, DatePic.Value)

        ' Same load as Shift1Btn_Click, but only rows whose ZShift equals 'Shift 2' are kept
        ' visible.
        ZPOSReportBindingSource.Filter = "ZShift = 'Shift 2'"
        ' Mono leaves the bound labels showing the row that was current before the filter (Shift 1's),
        ' also when no Shift 2 row is left, and the Shift 2 row out of edit; the labels read it again,
        ' as .NET's do, and its edit begins as when Mono makes a row current (or they are blanked).
        If ZPOSReportBindingSource.Count > 0 Then
            ZPOSReportBindingSource.ResetCurrentItem()
            CType(ZPOSReportBindingSource.Current, DataRowView).BeginEdit()
        Else
            For Each b As Binding In BindingContext(ZPOSReportBindingSource).Bindings : b.Control.ResetText() : Next
        End If

        RadioButton2.Checked = True
        ' Sets the shift that Button1 will query when it checks for held vouchers.
        ShiftLBL.Text = "Shift 2"

        Shift1Btn.BackColor = Color.Teal
        Shift2Btn.BackColor = Color.Crimson

        Button3.Enabled = True
        Button1.Enabled = True

    End Sub

    Private Sub FillByBranchUserShiftDateToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBranchUserShiftDateToolStripButton.Click
        Try
            ' Takes every parameter as raw toolbar text; a failure such as an unparsable date is
            ' shown in a message box instead of being raised.
            TransactionSingleTBLTableAdapter.FillByBranchUserShiftDate(Me.DordaFenDBDataSet.TransactionSingleTBL, MSBranchToolStripTextBox.Text, MSUserToolStripTextBox.Text, MSShiftToolStripTextBox.Text, MSDateToolStripTextBox.Text, MSDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        ' Clears the shift text on the main form and on MainTransaction2 before the form closes.
        MdiMainFrm.ShiftTXT.Text = ""
        MainTransaction2.ShiftTXT.Text = ""
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads the transactions for this branch, user and ShiftLBL shift between the start date
        ' and the closing date.
        TransactionSingleTBLTableAdapter.FillByBranchUserShiftDate(Me.DordaFenDBDataSet.TransactionSingleTBL, MdiMainFrm.branchlbl.Text, ComboBox1.Text, ShiftLBL.Text, startdatepicker.Value, ZClosingdateDateTimePicker.Value)

        ' Narrows the second transaction view to payments whose mode is 'Hold'; any held voucher
        ' blocks closing the shift.
        TransactionSingleTBLBindingSource2.Filter = "MSModeOfPayment = 'Hold'"

        ' Any row left in DataGridView2 stops the method here, so the tab and the edit states stay
        ' as they were.
        If DataGridView2.RowCount <> "0" Then
            MsgBox("There is some HOLD Vouchers, Cannot close the shift.")
            Exit Sub
        End If

        ' Closing mode is entered only when a ZPOSReport row is loaded for the chosen shift.
        If ZPOSReportDataGridView.RowCount > "0" Then

            TabControl1.SelectedIndex = 1

            CloseRadio.Checked = True

            If ZOpeningSaveLabel1.Text = "Save" Then
                ZOpeningCashTextBox.Enabled = False
                ZOpeningBankTextBox.Enabled = False
            Else : ZOpeningCashTextBox.Enabled = True
                ZOpeningBankTextBox.Enabled = True
            End If

            If ZClosingSaveLabel1.Text = "Save" Then
                ZClosingCashTextBox.Enabled = False
                ZClosingBankTextBox.Enabled = False
            Else : ZClosingCashTextBox.Enabled = True
                ZClosingBankTextBox.Enabled = True
            End If

            ' Whatever the save labels say, opening cash and bank are locked again in closing
            ' mode, so only the closing fields can be edited, and those only while closing is
            ' unsaved.
            ZOpeningCashTextBox.Enabled = False
            ZOpeningBankTextBox.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Re-applies the lock rule each time the form gains focus: a side whose save label reads
    ''' "Save" has its cash and bank boxes disabled.
    ''' </summary>
    Private Sub ZReportPOS_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If ZOpeningSaveLabel1.Text = "Save" Then
            ZOpeningCashTextBox.Enabled = False
            ZOpeningBankTextBox.Enabled = False
        Else : ZOpeningCashTextBox.Enabled = True
            ZOpeningBankTextBox.Enabled = True
        End If

        If ZClosingSaveLabel1.Text = "Save" Then
            ZClosingCashTextBox.Enabled = False
            ZClosingBankTextBox.Enabled = False
        Else : ZClosingCashTextBox.Enabled = True
            ZClosingBankTextBox.Enabled = True
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)


        Dim ZCashSales As String = 0
        ' Sums cell index 4 of every row in the sales grid; the bank totals below sum cell index 5
        ' of the same grids.
        For i As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            ZCashSales += TransactionSingleTBLDataGridView.Rows(i).Cells(4).Value
        Next
        ZCashSalesLabel1.Text = ZCashSales

        Dim ZCashReturn As String = 0
        ' Returns are summed from DataGridView1 in the same columns, and sales minus returns gives
        ' the net figures.
        For i As Integer = 0 To DataGridView1.RowCount - 1
            ZCashReturn += DataGridView1.Rows(i).Cells(4).Value
        Next
        ZCashReturnLabel1.Text = ZCashReturn

        ZNetCashSalesLabel1.Text = Val(ZCashSalesLabel1.Text) - Val(ZCashReturnLabel1.Text)

        ' Net cash is opening cash plus net cash sales. For example, opening 100, sales 500 and
        ' returns 50 give net sales 450 and net cash 550.
        ZNetCashLabel1.Text = Val(ZOpeningCashLabel2.Text) + Val(ZNetCashSalesLabel1.Text)

        Dim ZBankSales As String = 0
        For i As Integer = 0 To TransactionSingleTBLDataGridView.RowCount - 1
            ZBankSales += TransactionSingleTBLDataGridView.Rows(i).Cells(5).Value
        Next
        ZBankSalesLabel1.Text = ZBankSales

        Dim ZBankReturn As String = 0
        For i As Integer = 0 To DataGridView1.RowCount - 1
            ZBankReturn += DataGridView1.Rows(i).Cells(5).Value
        Next
        ZBankReturnLabel1.Text = ZBankReturn

        ZNetBankSalesLabel1.Text = Val(ZBankSalesLabel1.Text) - Val(ZBankReturnLabel1.Text)

        ZNetBankLabel1.Text = Val(ZOpeningBankLabel2.Text) + Val(ZNetBankSalesLabel1.Text)

        ' The counted collection is closing cash plus closing bank, as entered for the shift.
        ZCollectionCountedLabel1.Text = Val(ZClosingCashLabel2.Text) + Val(ZClosingBankLabel2.Text)

        ZNetCashSalesLabel3.Text = ZNetCashSalesLabel1.Text
        ZNetBankSalesLabel3.Text = ZNetBankSalesLabel1.Text
        ' The system collection is both opening amounts plus both net sales figures, read from the
        ' copies in the second set of labels.
        ZCollectionSysLabel1.Text = Val(ZOpeningCashLabel4.Text) + Val(ZOpeningBankLabel4.Text) + Val(ZNetCashSalesLabel3.Text) + Val(ZNetBankSalesLabel3.Text)

        ' Variation is counted minus system. For example, counted 1200 against system 1150 gives
        ' 50, and a shortfall comes out negative.
        ZVariationsLabel1.Text = Val(ZCollectionCountedLabel1.Text) - Val(ZCollectionSysLabel1.Text)

        Dim myFormat = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"

        ' Each label is formatted under its own handler, so text that CDbl cannot parse, such as
        ' an empty label, skips only that label and formatting carries on with the next.
        On Error GoTo L0
        ZOpeningCashLabel2.Text = String.Format(myFormat, CDbl(ZOpeningCashLabel2.Text))
        ZOpeningCashLabel2.Text = ZOpeningCashLabel2.Text.Replace(",", "")
L0:
        ' On Error GoTo -1 clears the error just handled. Without it, code after the label would
        ' still run inside that handler, and the next On Error GoTo would not catch a new failure,
        ' which would escape the method.
        On Error GoTo -1
        On Error GoTo L1
        ZCashSalesLabel1.Text = String.Format(myFormat, CDbl(ZCashSalesLabel1.Text))
        ZCashSalesLabel1.Text = ZCashSalesLabel1.Text.Replace(",", "")
L1:
        On Error GoTo -1
        On Error GoTo L2
        ZCashReturnLabel1.Text = String.Format(myFormat, CDbl(ZCashReturnLabel1.Text))
        ZCashReturnLabel1.Text = ZCashReturnLabel1.Text.Replace(",", "")
L2:
        On Error GoTo -1
        On Error GoTo L3
        ZNetCashSalesLabel1.Text = String.Format(myFormat, CDbl(ZNetCashSalesLabel1.Text))
        ZNetCashSalesLabel1.Text = ZNetCashSalesLabel1.Text.Replace(",", "")
L3:
        On Error GoTo -1
        On Error GoTo L4
        ZNetCashLabel1.Text = String.Format(myFormat, CDbl(ZNetCashLabel1.Text))
        ZNetCashLabel1.Text = ZNetCashLabel1.Text.Replace(",", "")
L4:
        On Error GoTo -1
        On Error GoTo L5
        ZOpeningBankLabel2.Text = String.Format(myFormat, CDbl(ZOpeningBankLabel2.Text))
        ZOpeningBankLabel2.Text = ZOpeningBankLabel2.Text.Replace(",", "")
L5:
        On Error GoTo -1
        On Error GoTo L6
        ZBankSalesLabel1.Text = String.Format(myFormat, CDbl(ZBankSalesLabel1.Text))
        ZBankSalesLabel1.Text = ZBankSalesLabel1.Text.Replace(",", "")
L6:
        On Error GoTo -1
        On Error GoTo L7
        ZBankReturnLabel1.Text = String.Format(myFormat, CDbl(ZBankReturnLabel1.Text))
        ZBankReturnLabel1.Text = ZBankReturnLabel1.Text.Replace(",", "")
L7:
        On Error GoTo -1
        On Error GoTo L8
        ZNetBankSalesLabel1.Text = String.Format(myFormat, CDbl(ZNetBankSalesLabel1.Text))
        ZNetBankSalesLabel1.Text = ZNetBankSalesLabel1.Text.Replace(",", "")
L8:
        On Error GoTo -1
        On Error GoTo L9
        ZNetBankLabel1.Text = String.Format(myFormat, CDbl(ZNetBankLabel1.Text))
        ZNetBankLabel1.Text = ZNetBankLabel1.Text.Replace(",", "")
L9:
        On Error GoTo -1
        On Error GoTo L10
        ZOpeningCashLabel4.Text = String.Format(myFormat, CDbl(ZOpeningCashLabel4.Text))
        ZOpeningCashLabel4.Text = ZOpeningCashLabel4.Text.Replace(",", "")
L10:
        On Error GoTo -1
        On Error GoTo L11
        ZOpeningBankLabel4.Text = String.Format(myFormat, CDbl(ZOpeningBankLabel4.Text))
        ZOpeningBankLabel4.Text = ZOpeningBankLabel4.Text.Replace(",", "")
L11:
        On Error GoTo -1
        On Error GoTo L12
        ZNetCashSalesLabel3.Text = String.Format(myFormat, CDbl(ZNetCashSalesLabel3.Text))
        ZNetCashSalesLabel3.Text = ZNetCashSalesLabel3.Text.Replace(",", "")
L12:
        On Error GoTo -1
        On Error GoTo L13
        ZNetBankSalesLabel3.Text = String.Format(myFormat, CDbl(ZNetBankSalesLabel3.Text))
        ZNetBankSalesLabel3.Text = ZNetBankSalesLabel3.Text.Replace(",", "")
L13:
        On Error GoTo -1
        On Error GoTo L14
        ZCollectionSysLabel1.Text = String.Format(myFormat, CDbl(ZCollectionSysLabel1.Text))
        ZCollectionSysLabel1.Text = ZCollectionSysLabel1.Text.Replace(",", "")
L14:
        On Error GoTo -1
        On Error GoTo L15
        ZClosingCashLabel2.Text = String.Format(myFormat, CDbl(ZClosingCashLabel2.Text))
        ZClosingCashLabel2.Text = ZClosingCashLabel2.Text.Replace(",", "")
L15:
        On Error GoTo -1
        On Error GoTo L16
        ZClosingBankLabel2.Text = String.Format(myFormat, CDbl(ZClosingBankLabel2.Text))
        ZClosingBankLabel2.Text = ZClosingBankLabel2.Text.Replace(",", "")
L16:
        On Error GoTo -1
        On Error GoTo L17
        ZCollectionCountedLabel1.Text = String.Format(myFormat, CDbl(ZCollectionCountedLabel1.Text))
        ZCollectionCountedLabel1.Text = ZCollectionCountedLabel1.Text.Replace(",", "")
L17:
        On Error GoTo -1
        On Error GoTo L18
        ZVariationsLabel1.Text = String.Format(myFormat, CDbl(ZVariationsLabel1.Text))
        ZVariationsLabel1.Text = ZVariationsLabel1.Text.Replace(",", "")
L18:
        ' Runs the summary handler with the same arguments only after every label holds its
        ' formatted, comma-free value.
        SummaryBTN_Click(sender, e)
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs)

    End Sub

End Class
