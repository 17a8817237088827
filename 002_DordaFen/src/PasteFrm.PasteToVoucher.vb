' Pastes a copied voucher, held in this form's line grid and header grid, into the voucher being
' entered on the default MainTransaction2 form. The click handler steps this form's binding source
' one row per pass while MainTransaction2's binding source adds one line per pass, so the two
' current rows move together and the per-line copies go through each grid's CurrentRow. Line
' columns are matched mostly by index, so both line grids must share their column layout. When
' RadioButton2 is checked, header values then go into MainTransaction2's controls and are written
' back into every line. The handler ends by selecting the first line, closing itself and calling
' MainTransaction2.CalculateValues.
Imports System.Data.SqlClient
Imports DordaFen.GlobalClass

Namespace Global.DordaFen
Partial Public Class PasteFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every row of this form's line grid into MainTransaction2's line grid as new lines of
    ''' the voucher being entered. It then optionally copies the header fields and recalculates
    ''' totals.
    ''' </summary>
    Private Sub PasteBtn_Click(sender As Object, e As EventArgs) Handles PasteBtn.Click

        ' An empty copy buffer ends here before anything is added to the voucher. This also keeps
        ' the later Rows(0) reference from running on an empty paste.
        If TransactionsTBLDataGridView.RowCount = "0" Then
            ' The message box is modal, so the handler waits until the user dismisses it, and this
            ' form then stays open because the Me.Close further down is never reached.
            MsgBox("There no copied voucher")
            ' Leaving here also skips CalculateValues, so MainTransaction2's lines and totals stay
            ' exactly as they were before the click.
            Exit Sub
        End If

        ' Val in the loop header reads this Integer back as a Double of the same whole number, and
        ' the loop converts that bound to Integer again, so the pass count is unaffected.
        Dim value As Integer
        ' value is one more than the row count, and the loop runs to value - 1, so there is
        ' exactly one pass per copied row. For example, 3 rows give value 4 and I = 1 to 3.
        value = TransactionsTBLDataGridView.RowCount + 1

        ' The source grid's CurrentRow follows this binding source. MoveFirst here and MoveNext at
        ' the end of each pass are what step the reads through the copied rows. The reads use
        ' CurrentRow, not I, so the two must stay in step.
        TransactionsTBLBindingSource.MoveFirst()
        For I As Integer = 1 To Val(value) - 1
            ' AddNew makes the new row the current one in MainTransaction2's grid, and every
            ' CurrentRow write below relies on that. Anything that moves the target's position
            ' inside the loop would send values to another line. My.Forms returns the default
            ' instance, creating one if none exists, so the rows go to that instance.
            My.Forms.MainTransaction2.TransactionsTBLBindingSource.AddNew()

            ' Header columns 1 to 13 come from the voucher being entered, not from the copied row,
            ' so every pasted line belongs to the current voucher.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = My.Forms.MainTransaction2.TittleHead.Text
            ' Columns 2 and 13 are the only header cells taken from MdiMainFrm rather than from
            ' MainTransaction2, so they follow the main window's voucher type and branch label.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = My.Forms.MdiMainFrm.VoucherTypeTextBox.Text
            ' The current voucher number replaces the copied one here, and the copied row's own
            ' column 3 is kept further down in column 73.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = My.Forms.MainTransaction2.VcNoTxt.Text
            ' PartyMain may change later in this handler when RadioButton2 is checked, and every
            ' line's column 4 is then rewritten from it, including the value set here.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = My.Forms.MainTransaction2.PartyMain.Text
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = My.Forms.MainTransaction2.TaxNoTXT.Text
            ' Same pattern as column 3: the current reference goes here and the copied row's
            ' column 6 survives in column 74.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = My.Forms.MainTransaction2.ReferMain.Text
            ' Value is a DateTime, so column 7 receives a date rather than text, while the time
            ' goes separately into column 8 as text.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = My.Forms.MainTransaction2.DatePicMain.Value
            ' HH is the 24-hour hour, so 14:30 is stored as "14:30".
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = My.Forms.MainTransaction2.TimePicMain.Value.ToString("HH:mm")
            ' The combo's Text is used, so whatever the user typed or selected is stored even if
            ' it is not one of the list items.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = My.Forms.MainTransaction2.PricelistCombo.Text
            ' Employee, like price list and party, is written again from its control after the
            ' optional header copy.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = My.Forms.MainTransaction2.EmployeeTxt.Text

            ' Column 11 is not among the columns rewritten after OutMenuBatch, and the header copy
            ' does not touch this combo, so it keeps the payment mode that was on screen when the
            ' paste began.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = My.Forms.MainTransaction2.MSModeOfPaymentComboBox.Text
            ' Every pasted line gets the fixed text User in column 12, regardless of what the
            ' copied row held in that column.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = "User"
            ' The copied row's own column 13 is not carried into any target column in this
            ' handler, so the branch always comes from MdiMainFrm.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = My.Forms.MdiMainFrm.branchlbl.Text

            ' Renumbers every line of the target grid by position on each pass, old lines
            ' included. With 2 existing lines, the first pasted line makes 3 rows and column 14
            ' becomes 1, 2, 3. The next pass rewrites them as 1 to 4.
            Dim aNo As Integer = 0
            ' RowCount is read after AddNew, so it includes the new line. The work grows with each
            ' pass: pasting 3 lines onto 2 existing ones writes 3, then 4, then 5 numbers, 12
            ' writes in all.
            For aNo = 0 To My.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                ' Rows(aNo) is used rather than CurrentRow, so the renumbering does not move the
                ' current line that the copies below write into.
                My.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows(aNo).Cells(14).Value = aNo + 1
            Next

            ' Columns 15 to 71 are line details copied unchanged from the same column of the
            ' copied row.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = TransactionsTBLDataGridView.CurrentRow.Cells(15).Value
            ' Each value moves as an Object with no conversion here, so a DBNull or typed value in
            ' the source cell is handed to the target cell as it is.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = TransactionsTBLDataGridView.CurrentRow.Cells(16).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = TransactionsTBLDataGridView.CurrentRow.Cells(17).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = TransactionsTBLDataGridView.CurrentRow.Cells(18).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = TransactionsTBLDataGridView.CurrentRow.Cells(19).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = TransactionsTBLDataGridView.CurrentRow.Cells(20).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = TransactionsTBLDataGridView.CurrentRow.Cells(21).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = TransactionsTBLDataGridView.CurrentRow.Cells(22).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = TransactionsTBLDataGridView.CurrentRow.Cells(23).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = TransactionsTBLDataGridView.CurrentRow.Cells(24).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = TransactionsTBLDataGridView.CurrentRow.Cells(25).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = TransactionsTBLDataGridView.CurrentRow.Cells(26).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = TransactionsTBLDataGridView.CurrentRow.Cells(27).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = TransactionsTBLDataGridView.CurrentRow.Cells(28).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(29).Value = TransactionsTBLDataGridView.CurrentRow.Cells(29).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(30).Value = TransactionsTBLDataGridView.CurrentRow.Cells(30).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = TransactionsTBLDataGridView.CurrentRow.Cells(31).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = TransactionsTBLDataGridView.CurrentRow.Cells(32).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = TransactionsTBLDataGridView.CurrentRow.Cells(33).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(34).Value = TransactionsTBLDataGridView.CurrentRow.Cells(34).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(35).Value = TransactionsTBLDataGridView.CurrentRow.Cells(35).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(36).Value = TransactionsTBLDataGridView.CurrentRow.Cells(36).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = TransactionsTBLDataGridView.CurrentRow.Cells(37).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(38).Value = TransactionsTBLDataGridView.CurrentRow.Cells(38).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = TransactionsTBLDataGridView.CurrentRow.Cells(39).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(40).Value = TransactionsTBLDataGridView.CurrentRow.Cells(40).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = TransactionsTBLDataGridView.CurrentRow.Cells(41).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(42).Value = TransactionsTBLDataGridView.CurrentRow.Cells(42).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = TransactionsTBLDataGridView.CurrentRow.Cells(43).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(44).Value = TransactionsTBLDataGridView.CurrentRow.Cells(44).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(45).Value = TransactionsTBLDataGridView.CurrentRow.Cells(45).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(46).Value = TransactionsTBLDataGridView.CurrentRow.Cells(46).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(47).Value = TransactionsTBLDataGridView.CurrentRow.Cells(47).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(48).Value = TransactionsTBLDataGridView.CurrentRow.Cells(48).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(49).Value = TransactionsTBLDataGridView.CurrentRow.Cells(49).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = TransactionsTBLDataGridView.CurrentRow.Cells(50).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = TransactionsTBLDataGridView.CurrentRow.Cells(51).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = TransactionsTBLDataGridView.CurrentRow.Cells(52).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = TransactionsTBLDataGridView.CurrentRow.Cells(53).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(54).Value = TransactionsTBLDataGridView.CurrentRow.Cells(54).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(55).Value = TransactionsTBLDataGridView.CurrentRow.Cells(55).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(56).Value = TransactionsTBLDataGridView.CurrentRow.Cells(56).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(57).Value = TransactionsTBLDataGridView.CurrentRow.Cells(57).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = TransactionsTBLDataGridView.CurrentRow.Cells(58).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = TransactionsTBLDataGridView.CurrentRow.Cells(59).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(60).Value = TransactionsTBLDataGridView.CurrentRow.Cells(60).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(61).Value = TransactionsTBLDataGridView.CurrentRow.Cells(61).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(62).Value = TransactionsTBLDataGridView.CurrentRow.Cells(62).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(63).Value = TransactionsTBLDataGridView.CurrentRow.Cells(63).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = TransactionsTBLDataGridView.CurrentRow.Cells(64).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(65).Value = TransactionsTBLDataGridView.CurrentRow.Cells(65).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(66).Value = TransactionsTBLDataGridView.CurrentRow.Cells(66).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(67).Value = TransactionsTBLDataGridView.CurrentRow.Cells(67).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = TransactionsTBLDataGridView.CurrentRow.Cells(68).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(69).Value = TransactionsTBLDataGridView.CurrentRow.Cells(69).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(70).Value = TransactionsTBLDataGridView.CurrentRow.Cells(70).Value
            ' If either grid has fewer than 72 columns, Cells(71) throws here, and with no On
            ' Error active yet the exception leaves the handler with the earlier lines already
            ' added.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(71).Value = TransactionsTBLDataGridView.CurrentRow.Cells(71).Value
            ' Columns 72 to 75 take the copied row's own columns 1, 3, 6 and 7. The pasted line
            ' keeps those values from the voucher it came from, while its columns 1, 3, 6 and 7
            ' now hold the current voucher's.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(72).Value = TransactionsTBLDataGridView.CurrentRow.Cells(1).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(73).Value = TransactionsTBLDataGridView.CurrentRow.Cells(3).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(74).Value = TransactionsTBLDataGridView.CurrentRow.Cells(6).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(75).Value = TransactionsTBLDataGridView.CurrentRow.Cells(7).Value

            ' Columns 76, 79 to 118 and 120 to 130 are copied column for column. Columns 0, 77, 78
            ' and 119 are not set anywhere in this loop and keep what AddNew gave the new row.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(79).Value = TransactionsTBLDataGridView.CurrentRow.Cells(79).Value
            ' Column 76 is written after 79, which is harmless because each statement writes a
            ' different target cell and reads only from the source row.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = TransactionsTBLDataGridView.CurrentRow.Cells(76).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(80).Value = TransactionsTBLDataGridView.CurrentRow.Cells(80).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(81).Value = TransactionsTBLDataGridView.CurrentRow.Cells(81).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(82).Value = TransactionsTBLDataGridView.CurrentRow.Cells(82).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(83).Value = TransactionsTBLDataGridView.CurrentRow.Cells(83).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(84).Value = TransactionsTBLDataGridView.CurrentRow.Cells(84).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(85).Value = TransactionsTBLDataGridView.CurrentRow.Cells(85).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(86).Value = TransactionsTBLDataGridView.CurrentRow.Cells(86).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(87).Value = TransactionsTBLDataGridView.CurrentRow.Cells(87).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(88).Value = TransactionsTBLDataGridView.CurrentRow.Cells(88).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(89).Value = TransactionsTBLDataGridView.CurrentRow.Cells(89).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(90).Value = TransactionsTBLDataGridView.CurrentRow.Cells(90).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(91).Value = TransactionsTBLDataGridView.CurrentRow.Cells(91).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(92).Value = TransactionsTBLDataGridView.CurrentRow.Cells(92).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(93).Value = TransactionsTBLDataGridView.CurrentRow.Cells(93).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(94).Value = TransactionsTBLDataGridView.CurrentRow.Cells(94).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(95).Value = TransactionsTBLDataGridView.CurrentRow.Cells(95).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(96).Value = TransactionsTBLDataGridView.CurrentRow.Cells(96).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = TransactionsTBLDataGridView.CurrentRow.Cells(97).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(98).Value = TransactionsTBLDataGridView.CurrentRow.Cells(98).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = TransactionsTBLDataGridView.CurrentRow.Cells(99).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(100).Value = TransactionsTBLDataGridView.CurrentRow.Cells(100).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = TransactionsTBLDataGridView.CurrentRow.Cells(101).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = TransactionsTBLDataGridView.CurrentRow.Cells(102).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = TransactionsTBLDataGridView.CurrentRow.Cells(103).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = TransactionsTBLDataGridView.CurrentRow.Cells(104).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = TransactionsTBLDataGridView.CurrentRow.Cells(105).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = TransactionsTBLDataGridView.CurrentRow.Cells(106).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(107).Value = TransactionsTBLDataGridView.CurrentRow.Cells(107).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(108).Value = TransactionsTBLDataGridView.CurrentRow.Cells(108).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(109).Value = TransactionsTBLDataGridView.CurrentRow.Cells(109).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(110).Value = TransactionsTBLDataGridView.CurrentRow.Cells(110).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = TransactionsTBLDataGridView.CurrentRow.Cells(111).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = TransactionsTBLDataGridView.CurrentRow.Cells(112).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = TransactionsTBLDataGridView.CurrentRow.Cells(113).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = TransactionsTBLDataGridView.CurrentRow.Cells(114).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(115).Value = TransactionsTBLDataGridView.CurrentRow.Cells(115).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(116).Value = TransactionsTBLDataGridView.CurrentRow.Cells(116).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(117).Value = TransactionsTBLDataGridView.CurrentRow.Cells(117).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = TransactionsTBLDataGridView.CurrentRow.Cells(118).Value

            ' Resumes after the gap at 119; from here to 130 the source and target indices are
            ' again equal.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = TransactionsTBLDataGridView.CurrentRow.Cells(120).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = TransactionsTBLDataGridView.CurrentRow.Cells(121).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = TransactionsTBLDataGridView.CurrentRow.Cells(122).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = TransactionsTBLDataGridView.CurrentRow.Cells(123).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(124).Value = TransactionsTBLDataGridView.CurrentRow.Cells(124).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = TransactionsTBLDataGridView.CurrentRow.Cells(125).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(126).Value = TransactionsTBLDataGridView.CurrentRow.Cells(126).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = TransactionsTBLDataGridView.CurrentRow.Cells(127).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(128).Value = TransactionsTBLDataGridView.CurrentRow.Cells(128).Value
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(129).Value = TransactionsTBLDataGridView.CurrentRow.Cells(129).Value
            ' Column 130 is the highest index written, so both line grids need at least 131
            ' columns for any pass to complete.
            My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(130).Value = TransactionsTBLDataGridView.CurrentRow.Cells(130).Value
            ' Advances the source row for the next pass; after the last pass it is not read again.
            TransactionsTBLBindingSource.MoveNext()
        Next I


        ' Header fields are copied into the current voucher's controls only when RadioButton2 is
        ' checked. These indices are columns of TransactionSingleTBLDataGridView and need not
        ' match the line grid's columns of the same number.
        If RadioButton2.Checked = True Then
            ' On Error stays armed until OutMenuBatch. Inside the block, the first
            ' assignment that fails, such as a DBNull cell going into a Text property, jumps to
            ' OutMenuBatch. Fields set before it keep their new values and the rest keep their old
            ' ones. At the label any such error is shown to the user and the handler is turned
            ' off.
            On Error GoTo OutMenuBatch
            ' With no header row, no header field is copied and the controls keep their current
            ' values.
            If Not TransactionSingleTBLDataGridView.RowCount = "0" Then
                ' These controls change only after all pasted lines were written. After
                ' OutMenuBatch the lines' party, tax number, reference, date, price list and
                ' employee are set again from these controls.
                My.Forms.MainTransaction2.PartyMain.Text = TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value
                ' The Me. prefix used from here on names the same grid as the bare reference on
                ' the line before, so the two forms are interchangeable.
                My.Forms.MainTransaction2.TaxNoTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value
                My.Forms.MainTransaction2.ReferMain.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(6).Value
                ' DatePicMain is set through Text, so the cell value is parsed as a date, and a
                ' value that does not parse fails into OutMenuBatch. DATECPicker further down is
                ' set through Value instead.
                My.Forms.MainTransaction2.DatePicMain.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(7).Value
                ' Each Text assignment that changes a control's text raises its TextChanged event,
                ' so any handler attached on MainTransaction2 runs before the next field is
                ' copied.
                My.Forms.MainTransaction2.PricelistCombo.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(9).Value
                My.Forms.MainTransaction2.EmployeeTxt.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(10).Value
                My.Forms.MainTransaction2.StkLocCombo.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(43).Value
                ' NarrationTxt reads header column 33, out of the ascending order of the fields
                ' around it.
                My.Forms.MainTransaction2.NarrationTxt.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(33).Value
                ' Header columns 41 and 42 are not read anywhere in this block; DestBranchCmb
                ' takes 40 and the location combos take 43 and 44.
                My.Forms.MainTransaction2.DestBranchCmb.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(40).Value
                My.Forms.MainTransaction2.StkLocCombo.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(43).Value 'Voucher Location
                My.Forms.MainTransaction2.DestLocationCombo.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(44).Value

                ' ProjectRefLbl is set through Text like the text boxes, so a DBNull in column 47
                ' fails its conversion to String here like any other field.
                My.Forms.MainTransaction2.ProjectRefLbl.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(47).Value  'project
                My.Forms.MainTransaction2.AreaTxt.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(48).Value
                My.Forms.MainTransaction2.ComboBox1.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(49).Value

                ' PartyStateTXT, PartyStateCodeTXT and GSTTType take the consecutive header
                ' columns 50, 51 and 52.
                My.Forms.MainTransaction2.PartyStateTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(50).Value
                My.Forms.MainTransaction2.PartyStateCodeTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(51).Value
                My.Forms.MainTransaction2.GSTTType.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(52).Value

                My.Forms.MainTransaction2.GSTBusType.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(53).Value
                My.Forms.MainTransaction2.CurrCMB.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(54).Value  'Currency
                ' The cell is converted to text with no format applied, so a numeric value shows
                ' in the default string form of its type rather than with a fixed number of
                ' decimals.
                My.Forms.MainTransaction2.CurrAmountTextBox.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(55).Value

                ' Header columns 56 to 59 and 61 are not read by this block.
                My.Forms.MainTransaction2.OtherCurrencyNetAmt.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(60).Value  'amount(currency)


                ' RefTxt1 to RefTxt10 take header columns 62 to 71 in order, so RefTxtN reads
                ' column 61 + N; RefTxt4, for example, reads column 65.
                My.Forms.MainTransaction2.RefTxt1.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(62).Value
                My.Forms.MainTransaction2.RefTxt2.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(63).Value
                My.Forms.MainTransaction2.RefTxt3.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(64).Value
                My.Forms.MainTransaction2.RefTxt4.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(65).Value
                My.Forms.MainTransaction2.RefTxt5.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(66).Value
                My.Forms.MainTransaction2.RefTxt6.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(67).Value
                My.Forms.MainTransaction2.RefTxt7.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(68).Value
                My.Forms.MainTransaction2.RefTxt8.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(69).Value
                My.Forms.MainTransaction2.RefTxt9.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(70).Value
                My.Forms.MainTransaction2.RefTxt10.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(71).Value
                ' Header column 72 is skipped; PartyMOB and PartyAddressTxt read 73 and 74.
                My.Forms.MainTransaction2.PartyMOB.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(73).Value
                My.Forms.MainTransaction2.PartyAddressTxt.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(74).Value
                My.Forms.MainTransaction2.ordertypttxt.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(75).Value
                My.Forms.MainTransaction2.orderrefertxt.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(76).Value
                ' Header columns 77, 79 and 80 are skipped between ShiftTXT at 78 and OrderIDTxt
                ' at 81.
                My.Forms.MainTransaction2.ShiftTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(78).Value
                My.Forms.MainTransaction2.OrderIDTxt.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(81).Value
                My.Forms.MainTransaction2.TaxModeCmb.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(82).Value

                ' Value takes a Date, so a DBNull or non-date cell raises an error that jumps to
                ' OutMenuBatch and leaves every field below with its previous value.
                My.Forms.MainTransaction2.DATECPicker.Value = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(83).Value
                My.Forms.MainTransaction2.DocumentNoTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(84).Value
                My.Forms.MainTransaction2.ForignCurrencyTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(85).Value
                My.Forms.MainTransaction2.ForignBillAmtTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(86).Value
                ' CIFValueTXT through DefiniteTXT read the consecutive header columns 87 to 92,
                ' each stored as the cell's text.
                My.Forms.MainTransaction2.CIFValueTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(87).Value
                My.Forms.MainTransaction2.DutyCTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(88).Value
                My.Forms.MainTransaction2.TaxableCTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(89).Value
                My.Forms.MainTransaction2.VATCTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(90).Value
                My.Forms.MainTransaction2.OtherChargesTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(91).Value
                My.Forms.MainTransaction2.DefiniteTXT.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(92).Value
                ' This is the last header field; past it, execution falls through End If to the
                ' label without any jump.
                My.Forms.MainTransaction2.CreditLedgerCCmb.Text = Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(93).Value
            End If
' Reached by falling through after the last field, by skipping the copy when there is no header
' row, and by a jump from a failed assignment; Err.Number is what sets the jump apart.
OutMenuBatch:
            ' The message gives Err.Description only, so it says why an assignment failed but not
            ' which field it was.
            If Err.Number <> 0 Then MsgBox("Header copy incomplete: " & Err.Description)
            ' Turns handling off before the line loop, so an error in that loop or later in the
            ' handler raises an exception instead of jumping back to OutMenuBatch.
            On Error GoTo 0
            ' Runs over every line of the voucher, including lines that existed before this paste,
            ' so all of them end up with the same six header values.
            For rNo As Integer = 0 To My.Forms.MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                ' After a partial header copy the lines get a mix: if the date cell failed, for
                ' example, they get the copied party, tax number and reference but the date, price
                ' list and employee that were on screen before.
                My.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows(rNo).Cells(4).Value = My.Forms.MainTransaction2.PartyMain.Text
                My.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows(rNo).Cells(5).Value = My.Forms.MainTransaction2.TaxNoTXT.Text
                My.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows(rNo).Cells(6).Value = My.Forms.MainTransaction2.ReferMain.Text
                ' Value, not Text, is read, so every line's column 7 holds the picker's DateTime,
                ' the same type written in the paste loop.
                My.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows(rNo).Cells(7).Value = My.Forms.MainTransaction2.DatePicMain.Value
                My.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows(rNo).Cells(9).Value = My.Forms.MainTransaction2.PricelistCombo.Text
                My.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows(rNo).Cells(10).Value = My.Forms.MainTransaction2.EmployeeTxt.Text
            Next
        End If
        ' This needs at least one row, which the paste loop has just added. Column 28 must be a
        ' visible column, since CurrentCell cannot be set to a hidden cell.
        My.Forms.MainTransaction2.TransactionsTBLDataGridView.CurrentCell = My.Forms.MainTransaction2.TransactionsTBLDataGridView.Rows(0).Cells(28)


        ' Nothing after this point reads this form's controls, so closing it here does not affect
        ' the recalculation that follows.
        Me.Close()

        ' Close does not end this handler, so totals on MainTransaction2 are recalculated after
        ' this form is closed.
        My.Forms.MainTransaction2.CalculateValues()

    End Sub
End Class


End Namespace
