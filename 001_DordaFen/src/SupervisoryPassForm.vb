''' <summary>
''' A PIN prompt that grants one named permission to whichever calling screen is open. On load it
''' fills the user and permission tables using the connection string held in Form1, and it builds an
''' on-screen number pad. Each change to the PIN box re-filters users by PIN and then filters
''' permissions by that user and the title in PermissionTittleTxt. Button1 reads the matched
''' permission row and writes "Allow" into a text box on DaySummary or KOT_OrderTaking, then closes.
''' MoveLbl lets the borderless window be dragged.
''' </summary>
Public Class SupervisoryPassForm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        ' Stores the cursor's offset from the form's top-left corner so the move handler keeps it
        ' fixed. For example, Left 100 and cursor X 130 give mousex 30, so a later cursor X of 200
        ' puts Left at 170.
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Empties both boxes before closing, so the next prompt starts with no PIN or title.
        TextBox1.Text = ""
        PermissionTittleTxt.Text = ""
        Me.Close()
    End Sub
    Private Sub SupervisoryPassForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both adapters must point at the connection string before filling, and both tables must
        ' be loaded before any PIN is typed.
        UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)
        UsrPrmissTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        UsrPrmissTableAdapter.Fill(Me.DordaFenDBDataSet.UsrPrmiss)
        CreateNumberPad()
    End Sub
    Private Sub CreateNumberPad()
        ' Clear existing buttons
        For i As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
            Dim oldCtrl As Control = FlowLayoutPanel1.Controls(i)
            Dim oldFont As Font = oldCtrl.Font
            ' A font is disposed only if the button has its own Font object. A font shared with
            ' the panel stays alive because the panel still uses it.
            Dim ownFont As Boolean = oldFont IsNot FlowLayoutPanel1.Font
            oldCtrl.Dispose()
            If ownFont Then oldFont.Dispose()
        Next
        FlowLayoutPanel1.Controls.Clear()
        ' Set FlowLayoutPanel properties
        FlowLayoutPanel1.FlowDirection = FlowDirection.LeftToRight
        FlowLayoutPanel1.WrapContents = True
        FlowLayoutPanel1.AutoScroll = False
        FlowLayoutPanel1.Padding = New Padding(5)
        FlowLayoutPanel1.BackColor = Me.BackColor
        ' Calculate button dimensions
        Dim panelWidth As Integer = FlowLayoutPanel1.ClientSize.Width
        Dim panelHeight As Integer = FlowLayoutPanel1.ClientSize.Height
        ' 3x4 grid with padding
        Dim buttonWidth As Integer = (panelWidth - 36) \ 3
        Dim buttonHeight As Integer = (panelHeight - 36) \ 4
        ' Minimum size for smaller screens
        If buttonWidth < 40 Then buttonWidth = 40
        If buttonHeight < 40 Then buttonHeight = 40
        ' Create number buttons (1-9, 0)
        Dim numbers() As Integer = {1, 2, 3, 4, 5, 6, 7, 8, 9, 0}
        For Each num As Integer In numbers
            Dim btn As New Button()
            btn.Text = num.ToString()
            btn.Width = buttonWidth
            btn.Height = buttonHeight
            btn.Margin = New Padding(3)
            ' Each button gets a new Font, and that font is disposed the next time the pad is
            ' rebuilt.
            btn.Font = New Font("Segoe UI", 14, FontStyle.Bold)
            btn.Tag = num.ToString()
            btn.BackColor = Me.BackColor
            btn.ForeColor = Color.Black
            btn.FlatStyle = FlatStyle.Flat
            btn.FlatAppearance.BorderSize = 1
            btn.FlatAppearance.BorderColor = Color.Gray
            btn.UseVisualStyleBackColor = False
            btn.AutoSize = False
            AddHandler btn.Click, AddressOf NumberButton_Click
            FlowLayoutPanel1.Controls.Add(btn)
        Next
        ' Add Clear button
        Dim clearBtn As New Button()
        clearBtn.Text = "Clear"
        clearBtn.Width = buttonWidth
        clearBtn.Height = buttonHeight
        clearBtn.Margin = New Padding(3)
        clearBtn.Font = New Font("Segoe UI", 12, FontStyle.Bold)
        clearBtn.BackColor = Me.BackColor
        clearBtn.ForeColor = Color.Black
        clearBtn.FlatStyle = FlatStyle.Flat
        clearBtn.FlatAppearance.BorderSize = 1
        clearBtn.FlatAppearance.BorderColor = Color.Gray
        clearBtn.UseVisualStyleBackColor = False
        clearBtn.AutoSize = False
        AddHandler clearBtn.Click, AddressOf ClearButton_Click
        FlowLayoutPanel1.Controls.Add(clearBtn)
    End Sub
    Private Sub NumberButton_Click(sender As Object, e As EventArgs)
        Dim btn As Button = DirectCast(sender, Button)
        ' Appending raises TextChanged, so the user and permission filters update with every
        ' digit.
        TextBox1.Text &= btn.Text
        ' Optional: keep cursor at the end
        TextBox1.SelectionStart = TextBox1.Text.Length
        TextBox1.SelectionLength = 0
        TextBox1.Focus()
    End Sub
    Private Sub ClearButton_Click(sender As Object, e As EventArgs)
        TextBox1.Clear()
        TextBox1.Focus()
    End Sub
    Private Sub SupervisoryPassForm_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Re-create buttons if the form is resized
        If FlowLayoutPanel1 IsNot Nothing AndAlso FlowLayoutPanel1.IsHandleCreated Then
            CreateNumberPad()
        End If
    End Sub
    Private Sub UsrPrmissBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles UsrPrmissBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits any pending grid edit to the table, so UpdateAll includes it.
        Me.UsrPrmissBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Doubled quotes keep a typed apostrophe from breaking the filter expression.
        UserAcc2BindingSource.Filter = "UsrPin = '" & TextBox1.Text.Replace("'", "''") & "'"
        If UserAcc2DataGridView.RowCount <> 0 Then
            ' Compares the typed text with the third column of the current user row. Only when
            ' they match is the real permission title used in the permission filter.
            If TextBox1.Text = UserAcc2DataGridView.CurrentRow.Cells(2).Value Then
                UsrPrmissBindingSource.Filter = "PerUserName = '" & Convert.ToString(UserAcc2DataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'and PVoucher ='" & PermissionTittleTxt.Text.Replace("'", "''") & "'"
            Else
                ' A fixed text replaces the title, so only permission rows whose PVoucher equals
                ' that text would be listed.
                UsrPrmissBindingSource.Filter = "PerUserName = '" & Convert.ToString(UserAcc2DataGridView.CurrentRow.Cells(0).Value).Replace("'", "''") & "'and PVoucher ='" & "no need to list anything" & "'"
            End If
        Else
            UsrPrmissBindingSource.Filter = "PerUserName = 'noneed to list anything'"
        End If
        ' This check runs last, so an empty box always ends with the placeholder filter, whatever
        ' the branches above set.
        If TextBox1.Text = "" Then
            UsrPrmissBindingSource.Filter = "PerUserName = 'noneed to list anything'"
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' No visible user rows means the PIN matched no account.
        If UserAcc2DataGridView.RowCount = 0 Then
            MsgBox("Wrong PIN")
        Else
            ' Which caller gets the grant is decided by which form is visible. The DaySummary
            ' branch ignores the permission title.
            If DaySummary.Visible = True Then
                ' The grant depends on the third column of the current permission row being
                ' exactly "Allow". A missing row counts as blocked.
                If UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Allow" Then
                    TextBox1.Text = ""
                    PermissionTittleTxt.Text = ""
                    DaySummary.SupervisoryTxt.Text = "Allow"
                    Me.Close()
                Else
                    MsgBox("User permission Blocked")
                End If
            End If
            If KOT_OrderTaking.Visible = True Then
                ' The KOT screen is handled by exact title, so any other title on that screen does
                ' nothing at all.
                If PermissionTittleTxt.Text = "KOT Cancel Order" Then
                    If UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Allow" Then
                        TextBox1.Text = ""
                        PermissionTittleTxt.Text = ""
                        KOT_OrderTaking.CancelOrderPerText.Text = "Allow"
                        Me.Close()
                    Else
                        MsgBox("User permission Blocked")
                    End If
                End If
                If PermissionTittleTxt.Text = "KOT Table Shifting" Then
                    If UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Allow" Then
                        TextBox1.Text = ""
                        PermissionTittleTxt.Text = ""
                        KOT_OrderTaking.TableShifPerTxt.Text = "Allow"
                        Me.Close()
                    Else
                        MsgBox("User permission Blocked")
                    End If
                End If
            End If
        End If
    End Sub
End Class
