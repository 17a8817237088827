' Edits the product name of the current row in MainTransaction2's transaction grid, using one of
' three modes chosen by radio buttons: addons for this item code, manual typing, or all addons.
' The mode is kept as a single word in AddonsTittle.dll next to the executable. Load copies that
' word into titlelbl, and Timer1's tick later applies it by checking the matching radio button.
' Saving writes the name into cell 15 of the transaction row and, in addons mode, a total into
' cell 31. Add, delete and sort-order saves push the bound ItemAddons rows back to the database
' through TableAdapterManager.
Imports System.IO
Public Class EditProductNameFrm
    ''' <summary>
    ''' drag is True only between MouseDown and MouseUp on MoveLbl. mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove

        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown

        drag = True
        ' Storing the offset keeps the form from jumping. With the cursor at X=500 and Left=420,
        ' mousex is 80, so moving the cursor to 600 sets Left to 520.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp

        drag = False
        Me.Refresh()

    End Sub

    Private Sub EditProductNameFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure while opening or reading the mode file, such as the file not existing yet,
        ' jumps to L0. The title then stays as designed, and column 0 is still hidden.
        On Error GoTo L0

        Dim LocalPath As String = My.Application.Info.DirectoryPath
        Dim path As String = LocalPath & "\" & "AddonsTittle.dll"

        Dim file = My.Computer.FileSystem.OpenTextFileReader(path)
        Dim tittle = file.ReadLine()

        ' An empty first line leaves titlelbl unchanged. Any other word becomes the title that
        ' Timer1_Tick compares with "Addons", "Manual" and "All".
        Select Case tittle

            Case ""

            Case Else
                titlelbl.Text = tittle

        End Select

        file.Close()
L0:
        ' Column 0 is the item code column that addonbtn_Click fills from itemcodelbl. It is
        ' hidden here and again on every activation.
        ItemAddonsDataGridView.Columns(0).Visible = False

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ItemNameTxt_TextChanged(sender As Object, e As EventArgs) Handles ItemNameTxt.TextChanged
        ' Assigning Text raises TextChanged again, but the second pass finds no apostrophe to
        ' remove, so the recursion stops after one extra call.
        ItemNameTxt.Text = ItemNameTxt.Text.Replace("'", "")
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click


        If RadioButton1.Checked = True Then
            If MainTransaction2.Visible = True Then


                ' The line break starts the addon list below the existing name. Each selected
                ' addon then adds its name followed by its own line break.
                ItemNameTxt.AppendText(Environment.NewLine & "")

                Dim sum As String = 0

                ' Rows whose column 3 flag is "Yes" contribute their column 2 price to sum and
                ' their column 1 name to the name text. Rows with any other flag are skipped.
                For i As Integer = 0 To ItemAddonsDataGridView.RowCount - 1
                    If ItemAddonsDataGridView.Rows(i).Cells(3).Value = "Yes" Then
                        sum += ItemAddonsDataGridView.Rows(i).Cells(2).Value
                        ItemNameTxt.AppendText(ItemAddonsDataGridView.Rows(i).Cells(1).Value & Environment.NewLine)

                    End If
                Next
                TotalLbl.Text = sum

                ' The format string is built from the decimal-places text. For "N2", Str becomes
                ' "{0:N2}" and a total of 1234.5 formats as "1,234.50". The next step strips the
                ' comma to give "1234.50", which matters because Val stops at a comma and would
                ' read "1,234.50" as 1.
                Dim Str As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

                TotalLbl.Text = String.Format(Str, CDbl(TotalLbl.Text))

                TotalLbl.Text = TotalLbl.Text.Replace(",", String.Empty)

                ' The name goes to cell 15 and the total to cell 31. The current cell then moves
                ' to 31 before MainTransaction2 recalculates and its FocusTimer is enabled.
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = ItemNameTxt.Text
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31).Value = Val(TotalLbl.Text)
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31)

                MainTransaction2.CalculateValues()
                MainTransaction2.FocusTimer.Enabled = True

                Me.Close()

            End If
        End If

        ' Manual and All modes copy only the name text; neither writes a total into cell 31.
        If RadioButton2.Checked = True Then
            If MainTransaction2.Visible = True Then
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = ItemNameTxt.Text

                Me.Close()
            End If

        End If

        '-------------Radio Button 3--------------
        If RadioButton3.Checked = True Then

            If MainTransaction2.Visible = True Then
                MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(15).Value = ItemNameTxt.Text
                Me.Close()
            End If

        End If


    End Sub

    Private Sub ItemAddonsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemAddonsBindingNavigatorSaveItem.Click
        ' Validate commits the control being edited, and EndEdit commits the current bound row.
        ' Only after both does UpdateAll see the change and write it to the database.
        Me.Validate()
        Me.ItemAddonsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)


    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then

            Panel1.Visible = True

        Else

            Panel1.Visible = False

        End If

    End Sub

    Private Sub ItemAddonsDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub ItemAddonsDataGridView_DoubleClick(sender As Object, e As EventArgs)
        ' In Manual or All mode, a double-click appends the current row's column 1 text after a
        ' space. In Addons mode, addons are chosen through the column 3 flag instead.
        If RadioButton2.Checked = True Or RadioButton3.Checked = True Then
            ItemNameTxt.Text = ItemNameTxt.Text + " " + ItemAddonsDataGridView.CurrentRow.Cells(1).Value
        End If


    End Sub

    Private Sub EditProductNameFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ItemAddonsDataGridView.Columns(0).Visible = False

    End Sub

    Private Sub ItemAddonsDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub FillByAddItemCodeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByAddItemCodeToolStripButton.Click
        Try
            Me.ItemAddonsTableAdapter.FillByAddItemCode(Me.DordaFenDBDataSet.ItemAddons, AddItemCodeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        ' The adapter uses the connection string held in Form1.DTConText and loads every
        ' ItemAddons row, not just those for this item.
        ItemAddonsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ItemAddonsTableAdapter.Fill(Me.DordaFenDBDataSet.ItemAddons)
        ItemAddonsDataGridView.Visible = True
        CheckBox1.Visible = True

        Dim LocalPath As String = My.Application.Info.DirectoryPath
        Dim path As String = LocalPath & "\" & "AddonsTittle.dll"
        ' Deleting before opening in append mode leaves the file holding only this one word, which
        ' the next Load reads back.
        If IO.File.Exists(path) Then
            IO.File.Delete(path)
        End If

        Dim file = My.Computer.FileSystem.OpenTextFileWriter(path, True)

        file.WriteLine("All")
        file.Close()

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ItemAddonsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Addons mode loads only the rows whose item code matches itemcodelbl.
        ItemAddonsTableAdapter.FillByAddItemCode(Me.DordaFenDBDataSet.ItemAddons, itemcodelbl.Text)
        ItemAddonsDataGridView.Visible = True
        CheckBox1.Visible = True

        Dim LocalPath As String = My.Application.Info.DirectoryPath
        Dim path As String = LocalPath & "\" & "AddonsTittle.dll"
        If IO.File.Exists(path) Then
            IO.File.Delete(path)
        End If

        Dim file = My.Computer.FileSystem.OpenTextFileWriter(path, True)

        file.WriteLine("Addons")
        file.Close()

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' Manual mode loads nothing and hides the grid and CheckBox1, so the name is typed by
        ' hand.
        ItemAddonsDataGridView.Visible = False
        CheckBox1.Visible = False

        Dim LocalPath As String = My.Application.Info.DirectoryPath
        Dim path As String = LocalPath & "\" & "AddonsTittle.dll"
        If IO.File.Exists(path) Then
            IO.File.Delete(path)
        End If

        Dim file = My.Computer.FileSystem.OpenTextFileWriter(path, True)

        file.WriteLine("Manual")
        file.Close()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Setting Checked raises CheckedChanged only when the state actually changes. That handler
        ' already fills the grid and rewrites the file, so the explicit fill here covers a button
        ' that was already checked.
        If titlelbl.Text = "Addons" Then


            RadioButton1.Checked = True

            ItemAddonsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ItemAddonsTableAdapter.FillByAddItemCode(Me.DordaFenDBDataSet.ItemAddons, itemcodelbl.Text)
            ItemAddonsDataGridView.Visible = True
            CheckBox1.Visible = True

        End If

        If titlelbl.Text = "Manual" Then

            RadioButton2.Checked = True

            ItemAddonsDataGridView.Visible = False
            CheckBox1.Visible = False

        End If

        If titlelbl.Text = "All" Then

            RadioButton3.Checked = True

            ItemAddonsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ItemAddonsTableAdapter.Fill(Me.DordaFenDBDataSet.ItemAddons)
            ItemAddonsDataGridView.Visible = True
            CheckBox1.Visible = True

        End If
        ' Disabling the timer makes the stored mode apply once per enabling, rather than
        ' overriding the user's later choice.
        Timer1.Enabled = False

    End Sub

    Private Sub ItemAddonsDataGridView_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)

        ' Any value other than "Yes", including empty, becomes "Yes". These flags decide which
        ' rows SaveBtn_Click totals.
        If ItemAddonsDataGridView.CurrentRow.Cells(3).Value = "Yes" Then

            ItemAddonsDataGridView.CurrentRow.Cells(3).Value = "No"

        Else

            ItemAddonsDataGridView.CurrentRow.Cells(3).Value = "Yes"

        End If

    End Sub

    Private Sub SortChk_CheckedChanged(sender As Object, e As EventArgs) Handles SortChk.CheckedChanged

        If SortChk.Checked = True Then

            ' Column 4 is the sort value, which new rows start at 0. It and SaveSortOrder are
            ' visible only while SortChk is checked.
            ItemAddonsDataGridView.Columns(4).Visible = True
            SaveSortOrder.Visible = True

        Else

            ItemAddonsDataGridView.Columns(4).Visible = False
            SaveSortOrder.Visible = False

        End If


    End Sub


    Private Sub SaveSortOrder_Click(sender As Object, e As EventArgs) Handles SaveSortOrder.Click

        ' Every flag is reset to "No" before saving, so no "Yes" selection is written to the
        ' database along with the sort values.
        For Each crunched As DataGridViewRow In ItemAddonsDataGridView.Rows

            crunched.Cells(3).Value = "No"

        Next


        Me.Validate()
        Me.ItemAddonsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

        MsgBox("Saved", , Nothing)


    End Sub

    Private Sub addonbtn_Click(sender As Object, e As EventArgs) Handles addonbtn.Click

        ' AddNew makes the new row current, so the CurrentRow writes below fill that row. Its flag
        ' starts as "No" and its sort value as 0.
        ItemAddonsBindingSource.AddNew()

        ItemAddonsDataGridView.CurrentRow.Cells(0).Value = itemcodelbl.Text
        ItemAddonsDataGridView.CurrentRow.Cells(1).Value = addontxt.Text
        ' Empty price, WH and MRP inputs become 0. Otherwise Val reads the leading number and
        ' returns 0 when the text has no numeric start.
        If PriceTxt.Text = "" Then
            ItemAddonsDataGridView.CurrentRow.Cells(2).Value = 0
        Else
            ItemAddonsDataGridView.CurrentRow.Cells(2).Value = Val(PriceTxt.Text)
        End If

        ItemAddonsDataGridView.CurrentRow.Cells(3).Value = "No"
        ItemAddonsDataGridView.CurrentRow.Cells(4).Value = 0

        If WHTxt.Text = "" Then
            ItemAddonsDataGridView.CurrentRow.Cells(5).Value = 0
        Else
            ItemAddonsDataGridView.CurrentRow.Cells(5).Value = Val(WHTxt.Text)
        End If

        If MRPTXT.Text = "" Then
            ItemAddonsDataGridView.CurrentRow.Cells(6).Value = 0
        Else
            ItemAddonsDataGridView.CurrentRow.Cells(6).Value = Val(MRPTXT.Text)
        End If

        Me.Validate()
        Me.ItemAddonsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

        addontxt.Text = ""
        PriceTxt.Text = ""
        WHTxt.Text = ""
        MRPTXT.Text = ""

    End Sub

    Private Sub deletebtn_Click(sender As Object, e As EventArgs) Handles deletebtn.Click

        ' With no current row there is nothing to remove. Otherwise the removal is saved at once,
        ' deleting the row from the database.
        If ItemAddonsBindingSource.Current Is Nothing Then Exit Sub
        ItemAddonsBindingSource.RemoveCurrent()
        Me.Validate()
        Me.ItemAddonsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

        addontxt.Text = ""

    End Sub
End Class
