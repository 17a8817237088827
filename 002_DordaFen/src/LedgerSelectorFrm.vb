' Shows a ledger picker that loads ledger heads and tax heads using the connection string from
' Form1. The user filters the ledger list by name or ID, and confirming the choice appends a fully
' populated line to MainTransaction2's transactions grid. The search mode is preset from the first
' line of a text file in the application folder. Enter confirms, Escape closes, Up and Down move
' focus into the grid, and dragging MoveLbl moves the window.
Imports System.IO
Namespace Global.DordaFen
Public Class LedgerSelectorFrm
    ''' <summary>
    ''' Set by MouseDown and cleared by MouseUp; MouseMove repositions the form only while this is
    ''' True.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's top-left corner, captured at MouseDown so the grab point stays
    ''' fixed. For example, with Left 100 and cursor X 130, mousex is 30, and a later cursor X of
    ''' 200 gives Left 170.
    ''' </summary>
    Dim mousex, mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Screen coordinates from Cursor.Position are used rather than e.Location, because e
            ' is relative to the label, which moves along with the form.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex

        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits pending control edits, EndEdit pushes the current row into the DataSet,
        ' and UpdateAll then writes every changed table. Without EndEdit, the row being edited
        ' would be left out of the update.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub LedgerSelectorFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both connection strings are set before their Fill calls, so each adapter reads from the
        ' database given in Form1's DTConText box.
        Me.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)

        Try
            ' LSTLedSearch.dll is read as plain text. Its first non-blank line, trimmed, becomes
            ' the search mode, for example "Search By ID". A missing file, a blank first line or
            ' any read error leaves the combo box as it was, because the exception is swallowed.
            Dim folderPath As String = My.Application.Info.DirectoryPath
            Dim sampleFilePath As String = Path.Combine(folderPath, "LSTLedSearch.dll")
            If File.Exists(sampleFilePath) Then
                Using reader As New StreamReader(sampleFilePath)
                    Dim firstLine As String = reader.ReadLine()
                    If Not String.IsNullOrWhiteSpace(firstLine) Then
                        ItemSearchModeComboBox.Text = firstLine.Trim()
                    End If
                End Using
            End If

        Catch ex As Exception

        End Try
        SearchText2.Focus()
        ' Panel1 is shown on every load and is hidden only by NextBtn.
        Panel1.Visible = True
    End Sub

    Private Sub OkBtn_Click(sender As Object, e As EventArgs) Handles OkBtn.Click

        ' Column 1 of the current voucher-setting row holds the voucher type. Only "Purchase" and
        ' "Purchase Return" may add a ledger line; any other type shows a message and nothing is
        ' added.
        If (MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase" Or MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value = "Purchase Return") Then


            ' With no ledger row selected, the method returns without adding a line and the dialog
            ' stays open.
            If LedgerHeadTblDataGridView.CurrentRow Is Nothing Then
                Exit Sub
            End If

            ' The writes below target the grid's CurrentRow and rely on the newly added record
            ' being that row.
            MainTransaction2.TransactionsTBLBindingSource.AddNew()
            ' Columns 1 to 13 copy the voucher header (title, type, number, party, tax number,
            ' reference, date, time, price list, employee, payment mode, user, branch) from the
            ' main form's controls.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(1).Value = MainTransaction2.TittleHead.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(2).Value = MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(3).Value = MainTransaction2.VcNoTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(4).Value = MainTransaction2.PartyMain.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(5).Value = MainTransaction2.TaxNoTXT.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = MainTransaction2.ReferMain.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = MainTransaction2.DatePicMain.Value
            ' "HH" is the 24-hour clock, so 14:05 is stored as "14:05".
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(8).Value = MainTransaction2.TimePicMain.Value.ToString("HH:mm")
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(9).Value = MainTransaction2.PricelistCombo.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(10).Value = MainTransaction2.EmployeeTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(11).Value = MainTransaction2.MSModeOfPaymentComboBox.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(12).Value = MainTransaction2.UserLbL.Text
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(13).Value = MdiMainFrm.branchlbl.Text

            ' Every row is renumbered by its display position, so a grid holding four rows gets 1,
            ' 2, 3, 4 in column 14. The ascending sort that follows keeps that order.
            Dim i As Integer = 0
            i = 0

            For i = 0 To MainTransaction2.TransactionsTBLDataGridView.RowCount - 1
                MainTransaction2.TransactionsTBLDataGridView.Rows(i).Cells(14).Value = i + 1
            Next

            MainTransaction2.TransactionsTBLDataGridView.Sort(MainTransaction2.TransactionsTBLDataGridView.Columns(14), System.ComponentModel.ListSortDirection.Ascending)

            'LEDGER
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            ' The selected ledger's column 0 value is written into columns 15 to 18. Column 19
            ' marks the line as "LEDGER" and column 20 gets the fixed unit "PCS".
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(16).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(18).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(19).Value = "LEDGER"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(20).Value = "PCS"
            ' Columns 2 and 3 of the selected ledger row are copied into columns 21 and 22.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(21).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(2).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(22).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(3).Value
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(23).Value = "DEFAULT"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = ""
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = ""
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(26).Value = ComboBox1.Text
            ' Val reads leading digits only, so "5%" gives 5 and non-numeric text gives 0.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(27).Value = Val(PurchaseVATPerTextBox.Text)
            ' Column 28 starts at 1 and is the cell focused once the line is added.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28).Value = 1
            ' The remaining listed columns get fixed defaults: zeros, the markers "DEFAULT",
            ' "Disabled", "Conversion Disabled", "Yes" and "Supplier", and empty strings. Columns
            ' not listed keep whatever value AddNew gave them.
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(32).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(33).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(37).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(39).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(41).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(43).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(50).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(51).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(52).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(53).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(58).Value = "Disabled"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(59).Value = "Conversion Disabled"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(63).Value = ""
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(64).Value = ""
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(68).Value = ""
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(96).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(97).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(98).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(99).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(100).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(101).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(102).Value = "DEFAULT"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(103).Value = "Disabled"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(104).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(105).Value = ""
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(106).Value = ""
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(111).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(112).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(113).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(114).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(118).Value = "Yes"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(119).Value = "Yes"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(120).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(121).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(122).Value = "Supplier"
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(123).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(125).Value = 0
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(127).Value = 0

            ' The main form's search box is cleared, focus moves to column 28, and
            ' CalculateValTimer is enabled so that MainTransaction2 recalculates after this dialog
            ' closes.
            MainTransaction2.SearchText2.Text = ""
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
            MainTransaction2.CalculateValTimer.Enabled = True
            Me.Close()

        Else
            MsgBox("This feature is available only in the Purchase and Purchase Return Vouchers.")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The filter is rebuilt on every keystroke. A search mode matching neither text leaves the
    ''' current filter unchanged.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        If ItemSearchModeComboBox.Text = ("Search By Name") Then
            ' Wildcards are bracketed first, then single quotes are doubled for the filter's
            ' string literal. For example, typing 50%'s gives LedName Like '%50[%]''s%'.
            LedgerHeadTblBindingSource.Filter = "LedName" & " Like '%" & EscapeLikeValue(SearchText2.Text).Replace("'", "''") & "%'"
        End If


        If ItemSearchModeComboBox.Text = ("Search By ID") Then
            ' The same escaping is applied when matching the text against LedgID.
            LedgerHeadTblBindingSource.Filter = "LedgID" & " Like '%" & EscapeLikeValue(SearchText2.Text).Replace("'", "''") & "%'"
        End If
    End Sub

    ''' <summary>
    ''' Each of [, ], * and % is wrapped in brackets so the DataView LIKE filter matches it
    ''' literally. "[" becomes "[[]" and "*" becomes "[*]"; all other characters pass through
    ''' unchanged.
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            If c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c Then
                sb.Append("[").Append(c).Append("]")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    Private Sub LedgerHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerHeadTblDataGridView.CellContentClick

    End Sub

    Private Sub LedgerSelectorFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' On every activation RectangleShape2 is stretched to cover the whole form, and focus
        ' returns to the search box.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0
        SearchText2.Focus()
    End Sub

    Private Sub LedgerSelectorFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Up and Down only move focus into the ledger grid, so the grid's own navigation handles
        ' the following key presses.
        If e.KeyCode = Keys.Down Then
            LedgerHeadTblDataGridView.Focus()
        End If

        If e.KeyCode = Keys.Up Then
            LedgerHeadTblDataGridView.Focus()
        End If

        If e.KeyCode = Keys.Escape Then
            ' Escape reuses the close button's handler and Enter reuses the OK handler; neither
            ' handler reads its event arguments, so passing KeyEventArgs is harmless.
            Button4_Click(sender, e)
        End If

        If e.KeyCode = Keys.Return Then
            OkBtn_Click(sender, e)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' This dialog closes first, then NewLedgerFrm opens as an MDI child of MdiMainFrm with
        ' TextBox1 preset to "EXPENSES".
        Me.Close()
        NewLedgerFrm.MdiParent = MdiMainFrm
        NewLedgerFrm.Show()
        NewLedgerFrm.TextBox1.Text = "EXPENSES"
    End Sub

    Private Sub NextBtn_Click(sender As Object, e As EventArgs) Handles NextBtn.Click
        ' Hides the panel shown at load and returns focus to the search box.
        Panel1.Visible = False
        SearchText2.Focus()

    End Sub
End Class
End Namespace
