' Adds a new product batch record from a small borderless window that is dragged by a label. When
' the form loads, it fills the auto-numbering settings table. The save button then checks for a
' blank code, a user permission row, stray edge spaces and duplicates in a fixed order before
' inserting into BatchHead. After the insert it advances the auto batch counter and saves it.
' Depending on which other window is visible, it writes the batch onto the sale grid's current row
' or refreshes the batch list, and then closes.
Imports System.Data.SqlClient
Public Class NewBatch
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    ''' <summary>
    ''' Drag state shared by the three MoveLbl mouse handlers; mousex and mousey hold the cursor's
    ''' offset from the form's top-left corner while the button is down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the same point of the form under the cursor:
            ' with Left 100 and a press at screen X 130 the offset is 30, so moving the cursor to
            ' X 200 puts Left at 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey

            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub NewBatch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The table adapter is pointed at the connection string held on Form1 before filling, so
        ' BatchAutoGen is read from the same database the rest of the form writes to.
        Me.BatchAutoGenTableAdapter.Connection.ConnectionString = (Form1.DTConText.Text)
        Me.BatchAutoGenTableAdapter.Fill(Me.DordaFenDBDataSet.BatchAutoGen)
        If AutoBatENorDisTextBox.Text = "Enable" Then
            ' Val of the stored counter plus one gives the next number, and an empty counter gives
            ' 1; with prefix "B" and counter "41" the code becomes "B42".
            Dim AbatchcodeTolastdbInvoiceNumber As String = Val(AutoBatchStatNoTextBox.Text) + 1
            BatchTxt.Text = AutoBatchPrefixTextBox.Text + AbatchcodeTolastdbInvoiceNumber
        End If

        BatchTxt.Text = ""
        BatchTxt.Focus()
    End Sub

    Private Sub NewBatch_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the shape from the form's corner to its full size each time the window is
        ' activated, so it still covers the form if the size differs from design time.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click

        ' Blank price boxes are shown as 0 so that Val yields 0 for the Money parameters in either
        ' insert.
        If BatchCost.Text = "" Then
            BatchCost.Text = 0
        End If
        If BatchRetail.Text = "" Then
            BatchRetail.Text = 0
        End If
        If BatchWholesale.Text = "" Then
            BatchWholesale.Text = 0
        End If
        If BatchMRP.Text = "" Then
            BatchMRP.Text = 0
        End If

        If BatchTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please fill completely"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Only a PNew value of exactly "Block" stops the save; when the user has no matching row,
        ' ACT1 stays empty and the save goes on.
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Batch Or Expiry Of Products'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR58 As SqlDataReader = cmd21.ExecuteReader

        Dim ACT1 As String = ""
        If (DR58.Read()) Then
            ACT1 = DR58.Item(0).ToString
        End If
        con21.Close()

        If ACT1 = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If


        Dim x As String = BatchTxt.Text
        ' Rejects a code that starts or ends with a space; for "B12 " the last character is " ",
        ' so the error window opens. An empty code never reaches this point because of the earlier
        ' check.
        Dim f1 As String = (Microsoft.VisualBasic.Left(x, 1))
        Dim c As String = BatchTxt.Text
        Dim f2 As String = (Microsoft.VisualBasic.Right(c, 1))
        If f1 = " " Or f2 = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
            Exit Sub
        End If


        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then con2.Close()
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        ' Looks for an existing row with the same code. With no row, c2 stays "", which cannot
        ' equal the non-empty code, so the save continues.
        cmd2.CommandText = "Select BatchCode FROM BatchHead WHERE BatchCode = @BatchCode"
        cmd2.Parameters.AddWithValue("@BatchCode", BatchTxt.Text)
        cmd2.ExecuteNonQuery()
        Dim DR2 As SqlDataReader = cmd2.ExecuteReader
        Dim c2 As String = ""
        If (DR2.Read()) Then
            c2 = DR2.Item(0).ToString
        End If
        con2.Close()
        If BatchTxt.Text = c2 Then
            MsgForm.MsgLabel.Text = "This batch already exist"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If


        If BatchTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Fill Compleatly"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub

        Else

            If CheckBox1.Checked = True Then

                ' Both insert paths open their own connection from MdiMainFrm's connection string,
                ' while the permission check, the duplicate check and the table adapter use
                ' Form1's.
                Using Cn As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                ' Used only when CheckBox1 is ticked; it is the one insert that also stores the
                ' packing and expiry dates.
                Dim Cm As New SqlCommand("insert into BatchHead
(BatchCode,
BatchPackingDate,
BatchExpiry,
BatchItemName,
BatchItemCode,
BatchItemNameOlang,
BatchItemBarcode,
BatchCost,
BatchRetail,
BatchWholsale,
BatchMRP,
BatchSection)

values(

@BBatchCode,
@BBatchPackingDate,
@BBatchExpiry,
@BBatchItemName,
@BBatchItemCode,
@BBatchItemNameOlang,
@BBatchItemBarcode,
@BBatchCost,
@BBatchRetail,
@BBatchWholsale,
@BBatchMRP,
@BBatchSection)", Cn)
                Cm.Parameters.Add("@BBatchCode", SqlDbType.VarChar).Value = BatchTxt.Text
                ' SqlDbType.Date stores only the date part of each picker value.
                Cm.Parameters.Add("@BBatchPackingDate", SqlDbType.Date).Value = ProductPicker.Value
                Cm.Parameters.Add("@BBatchExpiry", SqlDbType.Date).Value = ExpiryDatePick.Value
                Cm.Parameters.Add("@BBatchItemName", SqlDbType.VarChar).Value = itemnaetxt.Text
                Cm.Parameters.Add("@BBatchItemCode", SqlDbType.VarChar).Value = itemcodetxt.Text
                Cm.Parameters.Add("@BBatchItemNameOlang", SqlDbType.NVarChar).Value = otherlanguagetxt.Text
                Cm.Parameters.Add("@BBatchItemBarcode", SqlDbType.VarChar).Value = barcodetxt.Text
                Cm.Parameters.Add("@BBatchCost", SqlDbType.Money).Value = Val(BatchCost.Text)
                Cm.Parameters.Add("@BBatchRetail", SqlDbType.Money).Value = Val(BatchRetail.Text)
                Cm.Parameters.Add("@BBatchWholsale", SqlDbType.Money).Value = Val(BatchWholesale.Text)
                Cm.Parameters.Add("@BBatchMRP", SqlDbType.Money).Value = Val(BatchMRP.Text)
                Cm.Parameters.Add("@BBatchSection", SqlDbType.VarChar).Value = SectionTxt.Text
                If Cn.State = ConnectionState.Open Then Cn.Close()
                Cn.Open()
                ' ExecuteNonQuery returns the number of rows inserted. Any count other than 1
                ' shows "Error", but the method does not exit, so the counter update and the
                ' window handling below still run.
                If Cm.ExecuteNonQuery = 1 Then

                Else
                    MsgForm.MsgLabel.Text = "Error"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
                Cn.Close()
                End Using

            Else


                Using Cn As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                ' Used when CheckBox1 is clear; BatchPackingDate and BatchExpiry are left out of
                ' the column list entirely.
                Dim Cm As New SqlCommand("insert into BatchHead
(BatchCode,
BatchItemName,
BatchItemCode,
BatchItemNameOlang,
BatchItemBarcode,
BatchCost,
BatchRetail,
BatchWholsale,
BatchMRP,
BatchSection)

values(

@BBatchCode,
@BBatchItemName,
@BBatchItemCode,
@BBatchItemNameOlang,
@BBatchItemBarcode,
@BBatchCost,
@BBatchRetail,
@BBatchWholsale,
@BBatchMRP,
@BBatchSection)", Cn)
                Cm.Parameters.Add("@BBatchCode", SqlDbType.VarChar).Value = BatchTxt.Text
                Cm.Parameters.Add("@BBatchItemName", SqlDbType.VarChar).Value = itemnaetxt.Text
                Cm.Parameters.Add("@BBatchItemCode", SqlDbType.VarChar).Value = itemcodetxt.Text
                Cm.Parameters.Add("@BBatchItemNameOlang", SqlDbType.NVarChar).Value = otherlanguagetxt.Text
                Cm.Parameters.Add("@BBatchItemBarcode", SqlDbType.VarChar).Value = barcodetxt.Text
                Cm.Parameters.Add("@BBatchCost", SqlDbType.Money).Value = Val(BatchCost.Text)
                Cm.Parameters.Add("@BBatchRetail", SqlDbType.Money).Value = Val(BatchRetail.Text)
                Cm.Parameters.Add("@BBatchWholsale", SqlDbType.Money).Value = Val(BatchWholesale.Text)
                Cm.Parameters.Add("@BBatchMRP", SqlDbType.Money).Value = Val(BatchMRP.Text)
                Cm.Parameters.Add("@BBatchSection", SqlDbType.VarChar).Value = SectionTxt.Text
                If Cn.State = ConnectionState.Open Then Cn.Close()
                Cn.Open()
                If Cm.ExecuteNonQuery = 1 Then

                Else
                    MsgForm.MsgLabel.Text = "Error"
                    MsgForm.Show()
                    MsgForm.TopMost = True
                End If
                Cn.Close()
                End Using

            End If

            ' When the sale screen is open, the batch goes onto its current row. If that row holds
            ' a different item code (cell 17), the method returns here. By then the row is already
            ' inserted, so the counter is still moved forward.
            If MainTransaction2.Visible Then

                If MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value <> itemcodetxt.Text Then

                    MsgForm.MsgLabel.Text = "You Selected Different Item, Please Verify."
                    MsgForm.Show()
                    MsgForm.TopMost = True
                    AutoBatchStatNoTextBox.Text = Val(AutoBatchStatNoTextBox.Text) + 1
                    Me.Validate()
                    Me.BatchAutoGenBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
                    Exit Sub

                End If

                ' The ticked box decides whether the row also gets the expiry date (cell 25) and
                ' packing date (cell 63) alongside the batch code in cell 24, which matches the
                ' insert branch used above.
                If CheckBox1.Checked Then

                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = BatchTxt.Text
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(25).Value = ExpiryDatePick.Value
                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(63).Value = ProductPicker.Value

                Else

                    MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(24).Value = BatchTxt.Text

                End If

                ' The counter is raised in the bound text box, and then Validate, EndEdit and
                ' UpdateAll push that change into BatchAutoGen so the next generated code starts
                ' from the new value.
                AutoBatchStatNoTextBox.Text = Val(AutoBatchStatNoTextBox.Text) + 1
                Me.Validate()
                Me.BatchAutoGenBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

                MainTransaction2.TransactionsTBLDataGridView.Focus()
                ' Returns focus to the sale grid on cell 31 of the same row and turns on that
                ' screen's CalculateValTimer before this window closes.
                MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(31)
                MainTransaction2.CalculateValTimer.Enabled = True
                Me.Close()

            ElseIf BatchList.Visible = True Then

                ' If refilling the list fails, for example when the item grid has no current row,
                ' control jumps to X, so the counter is still advanced and saved.
                On Error GoTo X
                BatchList.BatchHeadTableAdapter.Connection.ConnectionString = (Form1.DTConText.Text)
                ' Reloads BatchList's batches for the item code in cell 1 of its current item row,
                ' so the new batch appears there.
                BatchList.BatchHeadTableAdapter.FillByBatchItemCode(BatchList.DordaFenDBDataSet.BatchHead, BatchList.ItemHeadTblDataGridView.CurrentRow.Cells(1).Value)
X:
                AutoBatchStatNoTextBox.Text = Val(AutoBatchStatNoTextBox.Text) + 1

                Me.Validate()
                Me.BatchAutoGenBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
                Me.Close()
            Else

                ' With neither screen visible, only the counter is advanced and saved before
                ' closing.
                AutoBatchStatNoTextBox.Text = Val(AutoBatchStatNoTextBox.Text) + 1

                Me.Validate()
                Me.BatchAutoGenBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
                Me.Close()

            End If

        End If


    End Sub


    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' The date pickers are visible only while the box is ticked, which matches the insert that
        ' stores those dates.
        If CheckBox1.Checked = False Then

            ProductPicker.Visible = False
            ExpiryDatePick.Visible = False

        Else

            ProductPicker.Visible = True
            ExpiryDatePick.Visible = True

        End If
    End Sub

    Private Sub itemnaetxt_TextChanged(sender As Object, e As EventArgs) Handles itemnaetxt.TextChanged

    End Sub

    Private Sub BatchTxt_TextChanged(sender As Object, e As EventArgs) Handles BatchTxt.TextChanged
        ' Strips double quotes, apostrophes, !, %, * and backticks from the code as it is typed or
        ' set in code, so these characters never reach the duplicate check or the insert.
        BatchTxt.Text = BatchTxt.Text.Replace("""", "")
        BatchTxt.Text = BatchTxt.Text.Replace("'", "")
        BatchTxt.Text = BatchTxt.Text.Replace("!", "")
        BatchTxt.Text = BatchTxt.Text.Replace("%", "")
        BatchTxt.Text = BatchTxt.Text.Replace("*", "")
        BatchTxt.Text = BatchTxt.Text.Replace("`", "")
    End Sub

    Private Sub BatchAutoGenBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BatchAutoGenBindingNavigatorSaveItem.Click
        ' This is the same three-step save that the save button uses after each insert to persist
        ' the counter.
        Me.Validate()
        Me.BatchAutoGenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub BatchTxt_GotFocus(sender As Object, e As EventArgs) Handles BatchTxt.GotFocus
        ' In auto mode, every time the box gets focus it replaces whatever it holds with the
        ' prefix plus the counter plus one. It then applies the same character stripping as
        ' BatchTxt_TextChanged, so a prefix containing those characters is cleaned as well.
        If AutoBatENorDisTextBox.Text = "Enable" Then
            Dim AbatchcodeTolastdbInvoiceNumber As String = Val(AutoBatchStatNoTextBox.Text) + 1
            BatchTxt.Text = AutoBatchPrefixTextBox.Text + AbatchcodeTolastdbInvoiceNumber

            BatchTxt.Text = BatchTxt.Text.Replace("""", "")
            BatchTxt.Text = BatchTxt.Text.Replace("'", "")
            BatchTxt.Text = BatchTxt.Text.Replace("!", "")
            BatchTxt.Text = BatchTxt.Text.Replace("%", "")
            BatchTxt.Text = BatchTxt.Text.Replace("*", "")
            BatchTxt.Text = BatchTxt.Text.Replace("`", "")

        End If
    End Sub

End Class
