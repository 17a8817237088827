' Adds production entries to the voucher open in MainTransaction2, built from a finished product
' code and the component list loaded for it from the database. On each Timer1 tick the adapter
' takes its connection string from Form1 and fills ItemGroupTblDataGridView with the components
' for ItemCode. If the voucher already has rows, the tick also appends the product row itself and
' closes the form. Otherwise the user enters a quantity, AddGroup_Click appends the product row,
' and AddSubItems then appends one row per component, pausing between rows, before it closes the
' form. Every path fills voucher cells by index from MainTransaction2's header controls and from
' the current rows of its item and voucher-setting grids, so those rows must be positioned before
' each row is written. The other handlers let the borderless form be dragged by MovLbl, closed by
' a button and framed by a rectangle.
Imports System.Data.SqlClient
Imports System.Windows.Input

''' <summary>
''' Production screen. It lists the components of the finished product whose code is in ItemCode and
''' writes the product and its components as rows of the voucher open in MainTransaction2.
''' </summary>
Public Class FinishedGoodsFrm
    ''' <summary>
    ''' The form has no border, so this button is the visible way to close it.
    ''' </summary>
    Private Sub CClossBTN_Click(sender As Object, e As EventArgs) Handles CClossBTN.Click
        ' Closing here undoes nothing: rows already added to MainTransaction2 before this click
        ' stay in the voucher.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, kept while MovLbl is dragged. The
    ''' borderless form has no title bar to drag.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Moves the form only between MouseDown and MouseUp on MovLbl.
    ''' </summary>
    Private Sub MovLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovLbl.MouseMove
        If (drag) Then
            ' Cursor.Position is in screen coordinates, the same frame as Top and Left of a
            ' top-level form, so subtracting the stored offset keeps the grab point under the
            ' cursor. The event's own e.X and e.Y are relative to MovLbl, which moves with the
            ' form, so they would drift if used here.
            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub MovLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovLbl.MouseDown
        ' Any mouse button starts a drag, because e.Button is not tested.
        drag = True
        ' Example: form Left 100 and cursor X 130 give mousex 30. Moving the cursor to X 200 then
        ' puts Left at 170.
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MovLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MovLbl.MouseUp
        drag = False
        ' Repaints the form once dragging stops.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Validate commits the focused control and EndEdit pushes pending edits into the table before
    ''' UpdateAll writes. In any other order the last edit can be left out. The navigator holding
    ''' this button is created hidden.
    ''' </summary>
    Private Sub ItemGroupTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemGroupTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemGroupTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub FinishedGoodsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub


    ''' <summary>
    ''' Fill errors are shown in a message box instead of propagating. The tool strip holding this
    ''' button is created hidden.
    ''' </summary>
    Private Sub FillByBPMainItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByBPMainItemCodeToolStripButton.Click
        Try
            ' The adapter connection is used as it stands. Only Timer1_Tick copies the connection
            ' string from Form1, so a click before the first tick uses whatever string the adapter
            ' held until then.
            Me.ItemGroupTblTableAdapter.FillByBPMainItemCode(Me.DordaFenDBDataSet.ItemGroupTbl, BPMainItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the component list for the code in ItemCode. When the voucher grid already has rows,
    ''' it also adds the finished product as one row with quantity -1 and closes. The last line
    ''' turns the timer off in every case, so one enable does one tick's work.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The connection string is copied from Form1.DTConText before each fill, so the adapter
        ' uses whatever the main form holds at that moment.
        Me.ItemGroupTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The component grid is filled here, not in Load. ItemCode must already hold the finished
        ' product code; its designer text is "..".
        Me.ItemGroupTblTableAdapter.FillByBPMainItemCode(Me.DordaFenDBDataSet.ItemGroupTbl, ItemCode.Text)

        ' With an empty voucher grid nothing is added and the form stays open.
        If MainTransaction2.TransactionsTBLDataGridView.RowCount <> "0" Then
            ' Setting "Without Tax" first means the VAT and GST tests further down, which read
            ' TaxModeCmb.Text, take their zeroing branches for this row. The combo box is not set
            ' back afterwards, so the voucher keeps that mode.
            MainTransaction2.TaxModeCmb.Text = "Without Tax"
            MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
            ' The product code goes into SearchText2 in item code mode, and the item cells below
            ' are then read straight from ItemHeadTblDataGridView.CurrentRow with no wait in
            ' between.
            MainTransaction2.SearchText2.Text = ItemCode.Text
            MainTransaction2.TransactionsTBLBindingSource.AddNew()
            ' Cells 118 and 119 are set to "Yes" on every row this form adds, on all three paths.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text
            Dim i As Integer = 0
            ' Numbers come from the present grid order, so earlier deletions leave no gaps.
            ' Example: rows numbered 1, 2 and 4 plus the new row become 1, 2, 3 and 4.
            For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value = i + 1
            Next
            ' The writes after the sort still go through CurrentRow, so they rely on the new row
            ' staying current once the grid is reordered.
            MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(31).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(15).Value
            ' Item columns 32 to 34 fill cells 102 to 104. Cells 103 and 104 are copied before the
            ' due-date test just below because that test reads them.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(34).Value
            ' Same due-date rule as in AddGroup_Click.
            If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                Dim wrndaysa As Integer
                wrndaysa = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                MainTransaction2.NextDueCmb.Value = MainTransaction2.DatePicMain.Value.AddDays(wrndaysa)
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
            End If
            ' Cell 106 takes item column 35 whether or not a due date was set.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
            ' Same tax rules as in AddGroup_Click.
            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

                If (MainTransaction2.TaxModeCmb.Text = "Without Tax") Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                Else
                    If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(17).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                    End If
                    If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                    End If

                End If
            End If
            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                Else

                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                    End If
                    If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                    End If
                    If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                    End If

                End If


            End If

            ' This path uses quantity -1, while AddGroup_Click uses the entered quantity.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = -1
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
            ' Same discount rules as in AddGroup_Click.
            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                If Val(MainTransaction2.DiscPers.Text) = 0 Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(27).Value
                Else
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text)
                End If
            Else
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    If Val(MainTransaction2.DiscPers.Text) = 0 Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                    Else
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text)
                    End If
                Else
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                End If
            End If

            ' Example: 250 with 10 gives 25.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = (MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) / 100
            ' Cell 50 is 0 on finished product rows.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = 0
            ' Item columns 12 to 14 are written twice: to cells 51 to 53 here and to cells 97, 99
            ' and 101 a few lines down.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
            ' Item column 29 goes to cell 58 and column 7 to cell 59. The order of these writes
            ' does not follow the column order.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value
            ' Cell 76 records the stock location chosen in StkLocCombo when the row is added, not
            ' a value taken from the item.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
            ' Cells 111 to 114 start at "0" on each row this form adds.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0"

            ' The voucher grid gets focus, and its current cell moves to the quantity cell of the
            ' new row, before CalculateValues runs on the finished row.
            MainTransaction2.TransactionsTBLDataGridView.Focus()
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
            MainTransaction2.CalculateValues()
            ' SearchText2 is cleared and the search mode restored here, just as AddSubItems does
            ' at its end, before this form closes.
            MainTransaction2.SearchText2.Text = ""
            MainTransaction2.ItemSearchModeComboBox.Text = SearchSelection.Text
            ' Close does not end this method, so the timer line after the If still runs.
            Me.Close()
        End If
        Timer1.Enabled = False


    End Sub

    ''' <summary>
    ''' Appends the finished product row and then starts AddSubItems for the components. Each cell
    ''' is written through the voucher grid's CurrentRow right after AddNew. Item data comes from
    ''' ItemHeadTblDataGridView.CurrentRow and the voucher type from
    ''' VoucherSettingTBLDataGridView.CurrentRow, so both must point at the right records when the
    ''' button is pressed. The components come from ItemGroupTblDataGridView as the last Timer1 tick
    ''' filled it.
    ''' </summary>
    Private Sub AddGroup_Click(sender As Object, e As EventArgs) Handles AddGroup.Click
        ' Val reads only the leading number, so "", "abc" and "0" all stop here, while "12kg"
        ' passes as 12.
        If Val(GroupQtyText.Text) = 0 Then
            ' Nothing is added, AddSubItems is not called, and the form stays open so a quantity
            ' can be entered.
            MsgBox("Please Enter Qty")
        Else
            ' The tax mode is set to "Without Tax" before any row is added. The tax blocks below
            ' test this same text, and AddSubItems runs on with this setting.
            MainTransaction2.TaxModeCmb.Text = "Without Tax"
            MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"
            ' The product code goes into SearchText2 in item code mode before AddNew. The item
            ' cells further down are read from ItemHeadTblDataGridView.CurrentRow, so that row
            ' must already be the product by the time they are copied.
            MainTransaction2.SearchText2.Text = ItemCode.Text
            ' AddNew moves the binding position to the new row, so the CurrentRow writes below
            ' land on it.
            MainTransaction2.TransactionsTBLBindingSource.AddNew()
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes"
            ' Cells 1 to 13 copy the voucher header controls of MainTransaction2, so every row
            ' repeats them.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
            ' Cell 2 holds the voucher type taken from VoucherSettingTBLDataGridView.CurrentRow.
            ' The VAT and discount branches below test that same grid cell directly, not cell 2 of
            ' the new row.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
            ' The date is stored as the picker's value, while the time goes into cell 8 as text on
            ' the next line.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
            ' "HH" is the 24-hour clock, so 14:30 is stored as "14:30" and 02:30 as
            ' "02:30".
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
            ' The branch comes from the label on MdiMainFrm, the only header value here that is
            ' not read from MainTransaction2.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text
            Dim i As Integer = 0
            For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value = i + 1
            Next
            ' Each call sorts on cell 14 right after renumbering, so the grid order and the
            ' numbers in cell 14 agree when the item cells are written.
            MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

            ' The item fields come from the current ItemHeadTbl row, and the mapping is not
            ' one-to-one. Item columns 1 to 6 go to cells 15 to 20, columns 8 to 10 go to cells 21
            ' to 23, and column 7 goes to cell 59 further down.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
            ' Cell 68 takes item column 31 and cell 26 takes column 15. Neither follows the run of
            ' cells 15 to 23 above.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(31).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(15).Value
            ' Item columns 32 to 34 fill cells 102 to 104. They must be copied before the due-date
            ' test below, which reads cells 103 and 104 from the new row.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(34).Value
            ' A due date is set only when cell 103 holds "Enabled": the voucher date plus the days
            ' in cell 104. Example: 30 gives the date thirty days after DatePicMain, and text that
            ' Val cannot read counts as 0 days. NextDueCmb is updated as well, so it shows the
            ' date of the last such row.
            If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                Dim wrndaysa As Integer
                wrndaysa = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                MainTransaction2.NextDueCmb.Value = MainTransaction2.DatePicMain.Value.AddDays(wrndaysa)
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
            End If
            ' Cell 106 takes item column 35 on every row, whether or not the due-date branch ran.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
            ' Tax cells 27, 37, 39, 41 and 43 follow ComTaxTypeLabel1. With "VAT" only cell 27 can
            ' receive a rate. With "GST" cell 27 is zero and any rate goes to cells 37 to 43. Any
            ' other text sets none of these cells.
            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

                If (MainTransaction2.TaxModeCmb.Text = "Without Tax") Then
                    ' This branch is reached while TaxModeCmb still holds the text set at the top
                    ' of the method. All five tax cells become "0" whatever the voucher type.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                Else
                    ' The first list of voucher types takes item column 17 for cell 27, and the
                    ' second list takes column 18. A voucher type in neither list leaves cell 27
                    ' unset.
                    If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(17).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                    End If
                    If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                    End If

                End If
            End If
            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                ' Under GST the mode test comes first as well. "Without Tax" zeroes all five
                ' cells, and GSTTType and GSTBusType are not consulted.
                If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                Else

                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    ' Intrastate rows get columns 19 and 20 in cells 37 and 39. B to C also puts
                    ' column 22 in cell 43. Interstate B to B puts column 21 in cell 41. Other
                    ' combinations, such as interstate with B to C, match none of these tests and
                    ' leave cells 37 to 43 unset.
                    If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                    End If
                    If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                    End If
                    If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                    End If

                End If


            End If

            ' The finished product takes the entered quantity, positive. The components added next
            ' get the negated multiples.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = Val(GroupQtyText.Text)
            ' Cell 31 takes item column 11 and is the base for the discount amount worked out in
            ' cell 33 below.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
            ' Sales-side voucher types use DiscPers when it is non-zero and fall back to item
            ' column 27 otherwise. The purchase list uses DiscPers or 0, and every other type gets
            ' 0. "Sales Return" counts as sales-side here, although the tax block groups it with
            ' column 17.
            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                ' Val turns an empty or non-numeric DiscPers into 0, so the item's column 27 is
                ' used. Example: DiscPers "7.5" puts 7.5 in cell 32, and with 200 in cell 31 cell
                ' 33 becomes 200 × 7.5 / 100 = 15.
                If Val(MainTransaction2.DiscPers.Text) = 0 Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(27).Value
                Else
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text)
                End If
            Else
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    If Val(MainTransaction2.DiscPers.Text) = 0 Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                    Else
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text)
                    End If
                Else
                    ' Types in neither list, such as "Production" or "Stock Transfer", get a
                    ' discount of 0 whatever DiscPers holds.
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                End If
            End If

            ' Cell 33 is cell 31 times the percentage in cell 32. Example: 250 with 10 gives 250 ×
            ' 10 / 100 = 25.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = (MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) / 100
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value
            ' The stock location is read from StkLocCombo when the row is added.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
            ' Cells 111 to 114 start at "0", the same as on component rows.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0"
            ' Item column 43 goes to cell 120 and column 42 to cell 122, with cell 121 set to 0
            ' between them.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(43).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(42).Value

            ' CalculateValues runs only after every cell of the row is filled, so it sees the
            ' final quantity, cell 31 and discount.
            MainTransaction2.TransactionsTBLDataGridView.Focus()
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
            MainTransaction2.CalculateValues()
            ' Components are added after the finished product row, so the renumbering places them
            ' after it.
            AddSubItems()
        End If
    End Sub

    ''' <summary>
    ''' Adds one voucher row per component listed in ItemGroupTblDataGridView, then restores the
    ''' search mode and closes the form. As an Async Sub it returns to its caller at the first
    ''' Await, so the form stays open until the last row is written; its Add button and the voucher
    ''' are disabled meanwhile, and the voucher is enabled again however the loop ends. With
    ''' no component rows the loop is skipped and the form closes at once.
    ''' </summary>
    Private Async Sub AddSubItems()
        ' v indexes the rows of ItemGroupTblDataGridView. VB evaluates the For limit once, so
        ' RowCount is fixed when the loop starts and rows that appear in that grid during the
        ' pauses are not visited.
        Dim v As Integer
        ' Disabling AddGroup stops a second click from starting another run while the awaits let
        ' the form handle input.
        AddGroup.Enabled = False
        ' The voucher form is disabled so the user cannot move its current rows or edit its cells
        ' between rows, since every write below goes through CurrentRow.
        MainTransaction2.Enabled = False
        ' Only the loop is inside Try. If a row write throws, Finally still enables the voucher,
        ' but the lines after End Try are skipped, so the search text and mode are not restored
        ' and the form stays open.
        Try
        For v = 0 To ItemGroupTblDataGridView.RowCount - 1
            ' The search mode is reapplied for every component.
            MainTransaction2.ItemSearchModeComboBox.Text = "Item Code Search"

            ' Column 2 is GPItemCode. The item fields below are read from
            ' ItemHeadTblDataGridView.CurrentRow, so that row must be the item for this code by
            ' the time they are copied.
            MainTransaction2.SearchText2.Text = ItemGroupTblDataGridView.Rows(v).Cells(2).Value
            ' Each pass adds a fresh row, and AddNew makes it current, so every CurrentRow write
            ' in the pass lands on this component's row.
            MainTransaction2.TransactionsTBLBindingSource.AddNew()
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes"
            ' Header cells 1 to 13 are read again from MainTransaction2's controls on each pass,
            ' not copied from the product row.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text
            Dim i As Integer = 0
            ' Renumbers all rows from 1 to RowCount in their present order, the new row included,
            ' then sorts on cell 14 so the display follows those numbers. Example: three rows
            ' already there plus the new one get 1, 2, 3 and 4.
            For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value = i + 1
            Next
            ' The sort runs on every pass, after the new component has its number, so each
            ' component row is placed after the rows added before it.
            MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(5).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(6).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(8).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(9).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(10).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(31).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(15).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(32).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(33).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(34).Value
            ' Same due-date rule as in AddGroup_Click.
            If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Enabled" Then
                Dim wrndaysa As Integer
                wrndaysa = Val(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value)
                MainTransaction2.NextDueCmb.Value = MainTransaction2.DatePicMain.Value.AddDays(wrndaysa)
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = MainTransaction2.NextDueCmb.Value
            End If
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(35).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
            ' Same tax rules as in AddGroup_Click. TaxModeCmb still holds the text set there.
            If MdiMainFrm.ComTaxTypeLabel1.Text = "VAT" Then

                If (MainTransaction2.TaxModeCmb.Text = "Without Tax") Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                Else
                    If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment IN" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Opening Stock" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Production" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Physical Stock" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(17).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                    End If
                    If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment OUT" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Stock Transfer" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Location Transfer" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(18).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                    End If

                End If
            End If
            If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
                If MainTransaction2.TaxModeCmb.Text = "Without Tax" Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                Else

                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = "0"
                    If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"

                    End If
                    If MainTransaction2.GSTTType.Text = "INTRASTATE - SAME STATE" And MainTransaction2.GSTBusType.Text = "B to C" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(19).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(20).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(22).Value
                    End If
                    If MainTransaction2.GSTTType.Text = "INTERSTATE - OTHER STATE" And MainTransaction2.GSTBusType.Text = "B to B" Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = "0"
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(21).Value
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = "0"
                    End If

                End If


            End If
            ' Each component's quantity is its per-unit quantity in column 3 (GPQty) times the
            ' quantity entered. The result is kept as text so a minus sign can be put in front.
            ' Example: GPQty 2 and GroupQtyText "5" give "10", which is stored in cell 28 as
            ' "-10"; GPQty 0.5 and "4" give "2", stored as "-2".
            Dim GrpQtySignQty As String
            ' GroupQtyText is read again on every pass, not fixed when the button was pressed. If
            ' GPQty reads as 0 through Val, the product is 0 and cell 28 gets "-0".
            GrpQtySignQty = Val(ItemGroupTblDataGridView.Rows(v).Cells(3).Value) * Val(GroupQtyText.Text)
            ' The leading minus makes each component row take its quantity out of stock. The
            ' finished product row added in AddGroup_Click carries the positive quantity.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = "-" & GrpQtySignQty
            ' Cell 31 takes item column 11 for this component, the base for its discount amount in
            ' cell 33.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
            ' Same discount rules as in AddGroup_Click, applied to each component.
            If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Return" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Job Card" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Delivery Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Quotation" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Proforma Invoice" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Sales Order" Then
                If Val(MainTransaction2.DiscPers.Text) = 0 Then
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(27).Value
                Else
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text)
                End If
            Else
                If MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Receipt Note" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Order" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return" Then
                    If Val(MainTransaction2.DiscPers.Text) = 0 Then
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                    Else
                        MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = Val(MainTransaction2.DiscPers.Text)
                    End If
                Else
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
                End If
            End If

            ' Same percentage calculation as for the finished product row.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = (MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value * MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value) / 100
            ' Component rows copy item column 11 here, the same value put in cell 31. The finished
            ' product row sets cell 50 to 0 instead.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(11).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(29).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(7).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(24).Value
            ' The stock location is read from StkLocCombo again for each component.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(76).Value = MainTransaction2.StkLocCombo.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(12).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(13).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(14).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = "0"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = "0"
            ' Cells 120 to 122 are filled on component rows and on the row from AddGroup_Click,
            ' but not on the row added by Timer1_Tick.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(43).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = MainTransaction2.ItemHeadTblDataGridView.CurrentRow.Cells(42).Value

            ' CalculateValues runs once for each component row, right after that row is complete
            ' and before the pause.
            MainTransaction2.TransactionsTBLDataGridView.Focus()
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
            MainTransaction2.CalculateValues()
            ' Yields the UI thread for 500 ms after each component row, before the next search
            ' text is set. The loop resumes on the UI thread, so the grid writes stay on it.
            Await Task.Delay(500)
        Next
        Finally
            MainTransaction2.Enabled = True
        End Try

        ' SearchSelection holds the search mode to restore after the item code searches. It must
        ' be set before this form is used, or its designer text "Label2" is written back.
        MainTransaction2.SearchText2.Text = ""
        MainTransaction2.ItemSearchModeComboBox.Text = SearchSelection.Text
        ' Close comes last, after the voucher is enabled again and the search mode restored, so
        ' MainTransaction2 is usable once this form goes away.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 over the whole form. With its 6 px teal border it draws the frame
    ''' of the borderless form. It runs on every activation, so it follows the current size.
    ''' </summary>
    Private Sub FinishedGoodsFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0

    End Sub
End Class
