''' <summary>
''' Lets the logged-in user open, continue or close a shift and enter per-tender opening or closing
''' balances on an on-screen number pad. On load it fills this user's "Open" shifts, the enabled
''' "CashOrBank" ledger heads, and the tender rows of the shown shift. Opening a shift saves a new
''' Shifts row, then Addtender adds one zero-amount ShiftTenderTbl row per ledger head. Label1's
''' text sets the mode: it decides which amount column the pad writes and what ContinueBtn saves.
''' The active shift ID leaves the form through ShiftTXT on MdiMainFrm and MainTransaction2, and the
''' chosen shift's details through DaySummary's labels.
''' </summary>
Public Class ShiftFrm
    Private Sub CenterPanel()
        ' Integer division keeps the offsets whole: with a client area 800 wide and a panel 300
        ' wide, Left becomes 250.
        Panel1.Left = (ClientSize.Width - Panel1.Width) \ 2
        Panel1.Top = (ClientSize.Height - Panel1.Height) \ 2
    End Sub
    Private Sub ShiftFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter takes its connection string from Form1's text box just before its fill, so
        ' every query runs against the connection set there.
        Me.ShiftsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Only this user's "Open" shifts are loaded, so an empty grid tells OpenShiftBtn and
        ' ContinueShiftBtn that no shift is open.
        Me.ShiftsTableAdapter.FillByUnameStatus(Me.DordaFenDBDataSet.Shifts, MdiMainFrm.UserLBL.Text, "Open")

        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' These ledger heads become the tender list: Addtender makes one tender row for each row
        ' of this grid.
        Me.LedgerHeadTblTableAdapter.FillBy_MOPActived(Me.DordaFenDBDataSet.LedgerHeadTbl, "CashOrBank", "Enable")
        ' ShiftIDLabel1 follows the current Shifts row and is empty when no open shift was loaded,
        ' and CInt would throw on empty text.
        If ShiftIDLabel1.Text <> "" Then
            ShiftTenderTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ShiftTenderTblTableAdapter.FillByTShiftID(Me.DordaFenDBDataSet.ShiftTenderTbl, CInt(ShiftIDLabel1.Text))
        End If

        ' The main form's decimal format goes to the two amount columns, 3 for opening and 4 for
        ' closing, the same indexes KeyButton_Click writes.
        Dim decimalPls As String = MdiMainFrm.ComDesimalPlsTextBox.Text
        ShiftTenderTblDataGridView.Columns(3).DefaultCellStyle.Format = decimalPls
        ShiftTenderTblDataGridView.Columns(4).DefaultCellStyle.Format = decimalPls

        ' The pad is built in code, and clearing the panel first keeps a rebuild from adding a
        ' second set of buttons.
        CreateNumberPad()


        CenterPanel()
    End Sub
    Private Sub ShiftsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ShiftsBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ShiftsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub OpenShiftBtn_Click(sender As Object, e As EventArgs) Handles OpenShiftBtn.Click

        ' A new shift is created only when no open one is shown, which keeps one open shift per
        ' user.
        If ShiftsDataGridView.RowCount = "0" Then
            ShiftsBindingSource.AddNew()
            ' Mono's grid leaves its current row behind on AddNew; rebuilt, it stands on the new row.
            ShiftsBindingSource.ResetBindings(False)
            ShiftsDataGridView.CurrentRow.Cells(1).Value = MdiMainFrm.UserLBL.Text
            ' The date goes in as a date: as dd/MM/yyyy text it parses only where the culture's short
            ' date is dd/MM/yyyy, which Mono does not take from the registry setting.
            ShiftsDataGridView.CurrentRow.Cells(2).Value = DateTime.Now
            ShiftsDataGridView.CurrentRow.Cells(4).Value = "Open"
            Me.Validate()
            Me.ShiftsBindingSource.EndEdit()
            ' The shift is saved before Addtender runs because the tender rows copy the shift ID
            ' from ShiftIDLabel1.
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            ' Mono's bound labels do not follow the saved row's new ShiftID by themselves.
            ShiftsBindingSource.ResetBindings(False)
            ' This text puts KeyButton_Click into opening mode (column 3) and makes
            ' ContinueBtn_Click save the opening balances.
            Label1.Text = "Opening Balance"
            ContinueBtn.Text = "Open Shift"
            ' The close button stays disabled until ContinueBtn_Click saves the opening balances
            ' and turns it back on.
            Button4.Enabled = False
            Addtender()
        Else
            MsgBox("The shift is already open.")
        End If

        Panel2.Visible = False
        LinkLabel1.Visible = False

    End Sub


    Private Function Addtender() As String

        OpenShiftBtn.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        OpeningPnl.Visible = True
        OpeningPnl.Dock = DockStyle.Fill

        ShiftTenderTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The tender rows of the new shift are reloaded before rows are added to it.
        Me.ShiftTenderTblTableAdapter.FillByTShiftID(Me.DordaFenDBDataSet.ShiftTenderTbl, CInt(ShiftIDLabel1.Text))

        Dim DaySumCatDGVRC As Integer
        ' The loop runs once per ledger head row: with 3 heads the limit is 4 and C takes 1, 2, 3.
        DaySumCatDGVRC = LedgerHeadTblDataGridView.RowCount + 1
        LedgerHeadTblBindingSource.MoveFirst()
        Dim C As Integer = 1
        While C < Val(DaySumCatDGVRC)

            ShiftTenderTblBindingSource.AddNew()
            ' Mono's grid leaves its current row behind on AddNew; rebuilt and moved, it stands on the new row.
            ShiftTenderTblBindingSource.ResetBindings(False)
            ShiftTenderTblBindingSource.MoveLast()
            ShiftTenderTblDataGridView.CurrentRow.Cells(0).Value = ShiftIDLabel1.Text
            ShiftTenderTblDataGridView.CurrentRow.Cells(1).Value = UserNameLabel1.Text
            ' The tender takes the id in cell 0 of the current ledger head, and MoveNext below
            ' steps to the next head for the next pass.
            ShiftTenderTblDataGridView.CurrentRow.Cells(2).Value = LedgerHeadTblDataGridView.CurrentRow.Cells(0).Value
            ' Both amounts start at 0 so every tender has a value even if the pad is never used on
            ' it.
            ShiftTenderTblDataGridView.CurrentRow.Cells(3).Value = 0
            ShiftTenderTblDataGridView.CurrentRow.Cells(4).Value = 0

            LedgerHeadTblBindingSource.MoveNext()

            C += 1
        End While
        ' Rewinding leaves the ledger head list on its first row after the loop.
        LedgerHeadTblBindingSource.MoveFirst()

        OpenShiftBtn.Enabled = True
        Me.Cursor = Cursors.Default

    End Function

    Private Sub FillByUnameStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByUnameStatusToolStripButton.Click
        Try
            ' The user name and status come as typed into the tool strip, and any error from the
            ' query is shown as a message instead of being raised.
            Me.ShiftsTableAdapter.FillByUnameStatus(Me.DordaFenDBDataSet.Shifts, UserNameToolStripTextBox.Text, StatusToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ContinueShiftBtn_Click(sender As Object, e As EventArgs) Handles ContinueShiftBtn.Click

        If ShiftsDataGridView.RowCount <> "0" Then
            ' Only a current row marked "Open" is continued, and its ID becomes the active shift
            ' on both forms.
            If ShiftsDataGridView.CurrentRow.Cells(4).Value = "Open" Then
                MdiMainFrm.ShiftTXT.Text = ShiftsDataGridView.CurrentRow.Cells(0).Value
                MainTransaction2.ShiftTXT.Text = ShiftsDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
            Else
                MsgBox("The shift is closed.")
            End If

        Else
            MsgBox("There is no opened Shift")
        End If
        Panel2.Visible = False
        LinkLabel1.Visible = False

    End Sub

    Private Sub CloseShiftBtn_Click(sender As Object, e As EventArgs) Handles CloseShiftBtn.Click
        ' CurrentRow is Nothing when the grid has no rows, so the cell writes below would fail
        ' without this check.
        If ShiftsDataGridView.CurrentRow Is Nothing Then
            MsgBox("There is no opened Shift")
            Exit Sub
        End If

        ' Closing stamps the end time and "Closed" in columns 3 and 4, saves, and clears ShiftTXT
        ' on both forms so no shift stays active.
        ShiftsDataGridView.CurrentRow.Cells(3).Value = DateTime.Now
        ShiftsDataGridView.CurrentRow.Cells(4).Value = "Closed"
        Me.Validate()
        Me.ShiftsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MdiMainFrm.ShiftTXT.Text = ""
        MainTransaction2.ShiftTXT.Text = ""
        Me.Close()

    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Panel2.Visible = False
        LinkLabel1.Visible = False
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Panel2.Visible = True
        Panel2.Dock = DockStyle.Fill
        ShiftsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Refilling Shifts with "Closed" replaces the open rows in the same table, so this grid
        ' now lists the user's closed shifts, highest ID first.
        Me.ShiftsTableAdapter.FillByUnameStatus(Me.DordaFenDBDataSet.Shifts, MdiMainFrm.UserLBL.Text, "Closed")
        ShiftsDataGridView.Sort(ShiftsDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)

    End Sub
    Private Sub SelectShiftBtn_Click(sender As Object, e As EventArgs) Handles SelectShiftBtn.Click
        ' The current row's five cells are copied as text into DaySummary, and a current row must
        ' exist for these reads.
        DaySummary.ShiftIDLabel1.Text = ShiftsDataGridView.CurrentRow.Cells(0).Value
        DaySummary.UserNameLabel1.Text = ShiftsDataGridView.CurrentRow.Cells(1).Value
        DaySummary.OpeningDateLabel1.Text = ShiftsDataGridView.CurrentRow.Cells(2).Value
        DaySummary.ClosingDateLabel1.Text = ShiftsDataGridView.CurrentRow.Cells(3).Value
        DaySummary.StatusLabel1.Text = ShiftsDataGridView.CurrentRow.Cells(4).Value

        DaySummary.StatusTextBox.Text = ShiftsDataGridView.CurrentRow.Cells(4).Value

        Panel2.Visible = False
        LinkLabel1.Visible = False

        Me.Close()
    End Sub

    Private Sub FillBy_MOPActivedToolStripButton_Click(sender As Object, e As EventArgs) Handles FillBy_MOPActivedToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillBy_MOPActived(Me.DordaFenDBDataSet.LedgerHeadTbl, LedAccountSpecificToolStripTextBox.Text, DisplayMOPToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByTShiftIDToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByTShiftIDToolStripButton.Click
        Try
            ' CInt throws on non-numeric text, and the Catch shows that error as a message.
            Me.ShiftTenderTblTableAdapter.FillByTShiftID(Me.DordaFenDBDataSet.ShiftTenderTbl, CInt(TShiftIDToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub CreateNumberPad()

        NumberPadPanel.Controls.Clear()

        ' Four rows of keys, the widest holding three, which sets the width of every key.
        Dim buttonRows As String() = {"7 8 9", "4 5 6", "1 2 3", "0 ."}
        Dim panelWidth As Integer = NumberPadPanel.Width
        Dim buttonHeight As Integer = 57
        Dim spacing As Integer = 5


        Dim maxBtn As Integer = buttonRows.Max(Function(r) r.Split(" "c).Length) ' Get maximum buttons in a row
        ' With a panel 250 wide, 3 keys and spacing 5, each key is (250 - 20) \ 3 = 76 wide.
        Dim buttonWidth As Integer = (panelWidth - (maxBtn + 1) * spacing) \ maxBtn ' Equal width for all numeric buttons

        Dim startY As Integer = 10
        For Each row In buttonRows
            Dim startX As Integer = 10
            For Each num In row.Split(" "c)
                Dim btn As New Button()
                btn.Text = num
                btn.Width = buttonWidth
                btn.Height = buttonHeight
                btn.Left = startX
                btn.Top = startY
                btn.FlatStyle = FlatStyle.Flat
                btn.BackColor = Panel1.BackColor
                btn.ForeColor = Color.Black
                btn.Font = New Font("Segoe UI", 16, FontStyle.Bold)
                ' Every pad key shares one handler, which tells the keys apart by their Text.
                AddHandler btn.Click, AddressOf KeyButton_Click

                NumberPadPanel.Controls.Add(btn)
                startX += btn.Width + spacing
            Next
            startY += buttonHeight + spacing
        Next

        ' Clear & Backspace at bottom - BiggerWidth
        Dim actionButtons As String() = {"Clear", "⌫"}
        ' The action keys are 1.5 keys wide, CInt(76 * 1.5) = 114, and sit below the digits
        ' because startY has already moved past the last row.
        Dim actionWidth As Integer = CInt(buttonWidth * 1.5)
        Dim startXAction As Integer = 10
        For Each act In actionButtons
            Dim btn As New Button()
            btn.Text = act
            btn.Height = buttonHeight
            btn.Width = actionWidth
            btn.Left = startXAction
            btn.Top = startY
            btn.FlatStyle = FlatStyle.Flat
            btn.BackColor = Panel1.BackColor
            btn.ForeColor = Color.Black
            btn.Font = New Font("Segoe UI", 16, FontStyle.Bold)
            AddHandler btn.Click, AddressOf KeyButton_Click
            NumberPadPanel.Controls.Add(btn)
            startXAction += btn.Width + spacing
        Next
    End Sub
    Private Sub KeyButton_Click(sender As Object, e As EventArgs)
        Dim value As String
        value = DirectCast(sender, Button).Text
        Dim ColumnIdx As Integer = -1

        ' Any text other than the two balance labels makes the pad ignore presses.
        If Label1.Text = "Opening Balance" Then
            ColumnIdx = 3
        ElseIf Label1.Text = "Closing Balance" Then
            ColumnIdx = 4
        Else
            Exit Sub
        End If
        Select Case value
            Case "Clear"
                NumberTxt.Text = ""
            Case "⌫"
                If NumberTxt.Text.Length > 0 Then
                    NumberTxt.Text = NumberTxt.Text.Substring(0, NumberTxt.Text.Length - 1)
                End If
            Case "."
                ' A "." on empty text gives "0.", and a second "." is ignored, so the text holds
                ' at most one point.
                If NumberTxt.Text = "" Then
                    NumberTxt.Text = "0."
                ElseIf Not NumberTxt.Text.Contains(".") Then
                    NumberTxt.Text &= "."
                End If
            Case Else
                ' A lone leading zero is replaced: "0" then "5" gives "5", while "0." then "5"
                ' gives "0.5".
                If NumberTxt.Text = "0" AndAlso value <> "." Then
                    NumberTxt.Text = value
                Else
                    NumberTxt.Text &= value
                End If
        End Select
        ' Val reads the leading number with "." as the decimal point whatever the culture, so
        ' "12." stores 12, and empty text or a lone "." stores 0.
        If NumberTxt.Text = "" OrElse NumberTxt.Text = "." Then
            ShiftTenderTblDataGridView.CurrentRow.Cells(ColumnIdx).Value = 0
        Else
            ShiftTenderTblDataGridView.CurrentRow.Cells(ColumnIdx).Value = Val(NumberTxt.Text)
        End If
    End Sub
    Private Sub ContinueBtn_Click(sender As Object, e As EventArgs) Handles ContinueBtn.Click
        ' In opening mode only the tender amounts are saved, and the current shift's ID becomes
        ' the active shift on both forms.
        If Label1.Text = "Opening Balance" Then
            Validate()
            ShiftTenderTblBindingSource.EndEdit()
            ShiftTenderTblTableAdapter.Update(Me.DordaFenDBDataSet)
            MdiMainFrm.ShiftTXT.Text = ShiftsDataGridView.CurrentRow.Cells(0).Value
            MainTransaction2.ShiftTXT.Text = ShiftsDataGridView.CurrentRow.Cells(0).Value
            Button4.Enabled = True
            Me.Close()

        End If
        ' Label1 is not changed in the first block, so only one of the two blocks runs on a click.
        If Label1.Text = "Closing Balance" Then

            ' The shift row is closed and saved first, then the tender adapter saves the closing
            ' amounts entered on the pad.
            ShiftsDataGridView.CurrentRow.Cells(3).Value = DateTime.Now
            ShiftsDataGridView.CurrentRow.Cells(4).Value = "Closed"
            Me.Validate()
            Me.ShiftsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

            Me.Validate()
            ShiftTenderTblBindingSource.EndEdit()
            ShiftTenderTblTableAdapter.Update(Me.DordaFenDBDataSet)

            MdiMainFrm.ShiftTXT.Text = ""
            MainTransaction2.ShiftTXT.Text = ""

            Button4.Enabled = True
            ' DaySummary receives the closing time as dd/MM/yyyy HH:mm:ss text and its closed
            ' status before its CloseShift runs.
            DaySummary.ClosingDateLabel1.Text = DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss")
            DaySummary.CloseAndShowBtn.Text = "Show Report"
            DaySummary.StatusLabel1.Text = "Closed"
            DaySummary.CloseShift()
            DaySummary.PrintBtn.Enabled = False
            Me.Close()
        End If

    End Sub

End Class
